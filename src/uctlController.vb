' Declares the designer-managed child controls of a user control (numeric spinners, combo boxes, a
' three-page tab control, labels and three custom text fields) together with two public change
' flags, and disposes the component container along with the control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uctlController
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents, so Handles clauses can bind to its events, and
    ''' assigning a new instance to a field moves those handlers onto that instance and off the old
    ''' one.
    ''' </summary>
    Friend WithEvents nudDeadBand As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudLoweringUnoccup As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudLoweringStandby As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudBaseSetpointReset As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTriggerLoweringDelayCtr As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbHoldOffIn As System.Windows.Forms.ComboBox
    Friend WithEvents cbDewpointIn As System.Windows.Forms.ComboBox
    Friend WithEvents cbOccupInCtr As System.Windows.Forms.ComboBox
    Friend WithEvents cbModeIn As System.Windows.Forms.ComboBox
    Friend WithEvents nudOffsetIn As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudBaseIn As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudValue As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The tab control and its three pages are separate fields, and a page only shows inside the
    ''' tab control once it has been added to that control's TabPages collection.
    ''' </summary>
    Friend WithEvents tcCtrl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents lblFanStage3Heat As System.Windows.Forms.Label
    Friend WithEvents lblFanStage2Heat As System.Windows.Forms.Label
    Friend WithEvents lblFanStage1Heat As System.Windows.Forms.Label
    Friend WithEvents nudFanStage3Heat As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFanStage2Heat As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFanStage3Cool As System.Windows.Forms.Label
    Friend WithEvents lblFanStage2Cool As System.Windows.Forms.Label
    Friend WithEvents lblFanStage1Cool As System.Windows.Forms.Label
    Friend WithEvents nudFanStage3Cool As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFanStage2Cool As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFanOutValue As System.Windows.Forms.Label
    Friend WithEvents lblModeOutValue As System.Windows.Forms.Label
    Friend WithEvents lblPWMCoolValue As System.Windows.Forms.Label
    Friend WithEvents lblYCoolValue As System.Windows.Forms.Label
    Friend WithEvents lblPWMHeatValue As System.Windows.Forms.Label
    Friend WithEvents lblYHeatValue As System.Windows.Forms.Label
    Friend WithEvents lblEffSetpointOutVal As System.Windows.Forms.Label
    Friend WithEvents lblEffSetpointOut As System.Windows.Forms.Label
    ''' <summary>
    ''' These three fields use a type from outside Windows Forms, so their properties and events
    ''' come from that type rather than from the framework.
    ''' </summary>
    Friend WithEvents utfPWMOutput As LorraBex.UserTextField
    Friend WithEvents utfCtrMode As LorraBex.UserTextField
    Friend WithEvents utfCtrFanState As LorraBex.UserTextField

    'Variable to check whether any of the controller's parameter value has been changed or not (if not then no need to ask whether user wants to save the data or not)
    Public ValueChanged As Boolean
    'Variable to check whether any of the controller's parameter has been 1) changed or 2) fetched and 3) failed to fetch
    Public ParamChanged As Boolean

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' A false disposing argument means the call comes from finalization, when other
            ' managed objects must not be touched, and components stays Nothing when the designer
            ' created no non-visual components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this base call sits in Finally, it runs even if disposing the container
            ' throws, so the control's window handle and child controls are still released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
