' Part of a Windows Forms user control for editing per-button settings. It has a combo box, a
' numeric up-down and a label for several numbered buttons, combo boxes for invert options, group
' boxes and an info button. The constructor must build the controls through InitializeComponent
' before any other setup. Dispose frees the designer's component container and then always runs
' the base disposal. Public Boolean flags are open for other code to read and set. The private
' Integer fields hold one number per button and clip, and they start at zero.
Imports System.ComponentModel
Imports Modbus.Device

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uctlButtons
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the designer placed no non-visual components, so the
            ' check avoids a null call. When disposing is False the call comes from finalization,
            ' and managed objects must be left alone then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so that the base UserControl still frees its handle and child
            ' controls even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls come in sets keyed by button number, usually a combo box, a numeric up-down and a
    ''' label. Button 22 has only a combo box and a label here.
    ''' </summary>
    Friend WithEvents cbButton22 As System.Windows.Forms.ComboBox
    Friend WithEvents lblButton22 As System.Windows.Forms.Label
    Friend WithEvents nudButton21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbButton21 As System.Windows.Forms.ComboBox
    Friend WithEvents lblButton21 As System.Windows.Forms.Label
    Friend WithEvents nudButton20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbButton20 As System.Windows.Forms.ComboBox
    Friend WithEvents lblButton20 As System.Windows.Forms.Label
    Friend WithEvents nudButton19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbButton19 As System.Windows.Forms.ComboBox
    Friend WithEvents lblButton19 As System.Windows.Forms.Label
    Friend WithEvents nudButton18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbButton18 As System.Windows.Forms.ComboBox
    Friend WithEvents lblButton18 As System.Windows.Forms.Label
    Friend WithEvents nudButton17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbButton17 As System.Windows.Forms.ComboBox
    Friend WithEvents lblButton17 As System.Windows.Forms.Label
    Friend WithEvents nudButton16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbButton16 As System.Windows.Forms.ComboBox
    Friend WithEvents lblButton16 As System.Windows.Forms.Label
    Friend WithEvents cbButton31 As System.Windows.Forms.ComboBox
    Friend WithEvents nudButton31 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblButton30 As System.Windows.Forms.Label
    Friend WithEvents cbButton30 As System.Windows.Forms.ComboBox
    Friend WithEvents lblButton31 As System.Windows.Forms.Label
    Friend WithEvents nudButton30 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbButton29 As System.Windows.Forms.ComboBox
    Friend WithEvents nudButton29 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblButton28 As System.Windows.Forms.Label
    Friend WithEvents cbButton28 As System.Windows.Forms.ComboBox
    Friend WithEvents lblButton29 As System.Windows.Forms.Label
    Friend WithEvents nudButton28 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btShowButtonInfo As System.Windows.Forms.Button
    ''' <summary>
    ''' Each invert option pairs a label with a combo box: light, universal, shutter, light dimm,
    ''' scene and value.
    ''' </summary>
    Friend WithEvents lblInvertLight As System.Windows.Forms.Label
    Friend WithEvents cbInvertLight As System.Windows.Forms.ComboBox
    Friend WithEvents lblInvertUniversal As System.Windows.Forms.Label
    Friend WithEvents cbInvertUniversal As System.Windows.Forms.ComboBox
    Friend WithEvents lblInvertShutter As System.Windows.Forms.Label
    Friend WithEvents cbInvertShutter As System.Windows.Forms.ComboBox
    Friend WithEvents lblInvertLightDimm As System.Windows.Forms.Label
    Friend WithEvents cbInvertLightDimm As System.Windows.Forms.ComboBox
    Friend WithEvents gbClip As System.Windows.Forms.GroupBox
    Friend WithEvents gbMenuButtons As System.Windows.Forms.GroupBox
    Friend WithEvents lblButton23notconfig As System.Windows.Forms.Label
    Friend WithEvents gbInvert As System.Windows.Forms.GroupBox
    Friend WithEvents gbDirectButtons As System.Windows.Forms.GroupBox
    Friend WithEvents cbInvertScene As System.Windows.Forms.ComboBox
    Friend WithEvents lblInvertScene As System.Windows.Forms.Label
    Friend WithEvents lblInvertValue As System.Windows.Forms.Label
    Friend WithEvents cbInvertValue As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' These are plain public fields rather than properties, so setting them raises no event. They
    ''' stay False until some code assigns them.
    ''' </summary>
    Public ButtonSchemeSLType As Boolean
    Public ValueChanged As Boolean
    Public ParamChanged As Boolean

    ''' <summary>
    ''' The oldX set has entries for clip and buttons 1 and 4 to 31, with none for 2 or 3. Visual
    ''' Basic sets them to 0, so any comparison before assignment sees 0.
    ''' </summary>
    Private oldClip, oldButton1, oldButton4, oldButton5, oldButton6, oldButton7, oldButton8 As Integer
    Private oldButton9, oldButton10, oldButton11, oldButton12, oldButton13, oldButton14, oldButton15 As Integer
    Private oldButton16, oldButton17, oldButton18, oldButton19, oldButton20 As Integer
    Private oldButton21, oldButton22, oldButton23, oldButton24, oldButton25 As Integer
    Private oldButton26, oldButton27, oldButton28, oldButton29, oldButton30, oldButton31 As Integer
    ''' <summary>
    ''' The oldNudX set follows the same numbering as the oldX set above, clip and 1 and 4 to 31,
    ''' and also starts at 0.
    ''' </summary>
    Private oldNudClip, oldNudButton1, oldNudButton4, oldNudButton5, oldNudButton6, oldNudButton7, oldNudButton8 As Integer
    Private oldNudButton9, oldNudButton10, oldNudButton11, oldNudButton12, oldNudButton13, oldNudButton14, oldNudButton15 As Integer
    Private oldNudButton16, oldNudButton17, oldNudButton18, oldNudButton19, oldNudButton20 As Integer
    Private oldNudButton21, oldNudButton22, oldNudButton23, oldNudButton24, oldNudButton25 As Integer
    Private oldNudButton26, oldNudButton27, oldNudButton28, oldNudButton29, oldNudButton30, oldNudButton31 As Integer

    ''' <summary>
    ''' InitializeComponent has to run first, because every WithEvents control field is Nothing
    ''' until it creates the controls. Code placed before that call that touches a control would
    ''' throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

End Class
