''' <summary>
''' Each of the four buttons picks a language and a device type together, stores them with admin
''' rights in shared globals, and then closes the form, so the choice is held in those globals once
''' the form is gone.
''' </summary>
Public Class frmLogin
    Dim userInputs As Byte = 0

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub closeForm() Handles Me.FormClosed
    End Sub

    Private Sub btGermanSR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGermanSR.Click
        ' 1031 is the Windows locale ID for German (Germany), and 1033 in the English handlers is
        ' English (United States).
        g_intLanguageLCID = 1031
        g_device = T_DEVICE.ENOCEAN
        g_by_URights = T_USERRIGHTS.ADMIN
        ' Closing comes last, so all three globals are already set when the FormClosed handler
        ' runs.
        Me.Close()
    End Sub

    Private Sub btEnglishSR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEnglishSR.Click
        g_intLanguageLCID = 1033
        g_device = T_DEVICE.ENOCEAN
        g_by_URights = T_USERRIGHTS.ADMIN
        Me.Close()
    End Sub

    Private Sub btGermanModbus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGermanModbus.Click
        g_intLanguageLCID = 1031
        g_device = T_DEVICE.MODBUS
        g_by_URights = T_USERRIGHTS.ADMIN
        Me.Close()
    End Sub

    Private Sub btEnglishModbus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEnglishModbus.Click
        g_intLanguageLCID = 1033
        g_device = T_DEVICE.MODBUS
        g_by_URights = T_USERRIGHTS.ADMIN
        Me.Close()
    End Sub

End Class
