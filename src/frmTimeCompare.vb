Public Class frmTimeCompare

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    Private Sub cmdCompare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCompare.Click
        Dim strTimeNow As String = Format(Now(), "hh:mm")
        MsgBox("The time is " & strTimeNow & ".", MsgBoxStyle.OKOnly + MsgBoxStyle.Information, "Time")

        Dim intMinuteNow As Integer = CInt(Format(Now, "mm"))
        ' "hh" gives 01 to 12; Mod 12 makes 12 the first hour, so 12:30 compares as earlier than 1:15.
        Dim intHourNow As Integer = CInt(Format(Now, "hh")) Mod 12
        ' CInt throws on empty or non-numeric text, and no range is checked.
        Dim intMinuteComp As Integer = CInt(txtMinute.Text)
        Dim intHourComp As Integer = CInt(txtHour.Text) Mod 12

        ' Minutes decide only when the hours are equal.
        If intHourNow > intHourComp Then
            MsgBox("The current time is later than the entered time.", MsgBoxStyle.OKOnly + MsgBoxStyle.Information, "Comparison")
        ElseIf intHourNow = intHourComp Then
            If intMinuteNow > intMinuteComp Then
                MsgBox("The current time is later than the entered time.", MsgBoxStyle.OKOnly + MsgBoxStyle.Information, "Comparison")
            ElseIf intMinuteNow = intMinuteComp Then
                MsgBox("The compared times are the same.", MsgBoxStyle.OKOnly + MsgBoxStyle.Information, "Comparison")
            Else
                MsgBox("The current time is earlier than the entered time.", MsgBoxStyle.OKOnly + MsgBoxStyle.Information, "Comparison")
            End If
        Else
            MsgBox("The current time is earlier than the entered time.", MsgBoxStyle.OKOnly + MsgBoxStyle.Information, "Comparison")
        End If
    End Sub

    Private Sub frmTimeCompare_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmTimeCompare_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' This runs each time the form is activated again, so focus goes back to txtHour, which is
        ' first in tab order.
        txtHour.Focus()
    End Sub
End Class
