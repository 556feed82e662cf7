Public Class uctlEnOceanCommon


    Public Function WriteValueToCtrl(ByVal ctrl As Control, ByVal value As UInt16) As Boolean

        Dim strControlType As String = Nothing      ' Type of the control e.g. "bytHourStart"

        ' Get Type of Control
        strControlType = TypeName(ctrl)
        ' check control type
        Select Case strControlType
            Case "NumericUpDown"
                Dim ctrlTemp As NumericUpDown
                ctrlTemp = ctrl
                ' The value is in tenths, as ReadValueFromCtrl gives it. Returns False if value / 10
                ' lies outside the designer range 1 to 255. Other control types are ignored and still
                ' return True.
                Try
                    ctrlTemp.Value = value / 10
                Catch ex As ArgumentOutOfRangeException
                    Return False
                End Try
        End Select

        ' No exeption. Value setet correct to control
        Return True

    End Function

    Public Function ReadValueFromCtrl(ByVal ctrl As Control) As UInt16


        Dim strControlType As String = Nothing      ' Type of the control e.g. "bytHourStart"

        ' Get Type of Control
        strControlType = TypeName(ctrl)
        ' check control type
        Select Case strControlType
            Case "NumericUpDown"
                Dim ctrlTemp As NumericUpDown
                ctrlTemp = ctrl

                ' Scaled by 10, so 5 reads back as 50; the maximum 255 gives 2550, which fits in
                ' UInt16.
                Return Convert.ToUInt16(ctrlTemp.Value * 10)
        End Select

        Return 0

    End Function

    Public Sub InitControls()
        ' Both defaults lie inside the 1 to 255 range, and setting them fires ValueChanged.
        nudMdsLoweringTime.Value = 60
        nudSendIntervall.Value = 5
    End Sub

End Class
