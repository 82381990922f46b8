Public Class FormTests

    ' Fills in the hour and minute and clicks Compare. Under Mono each MsgBox is a modal Form with its
    ' text in msgbox_text: a timer reads it and closes the box. Returns the messages in order.
    Private Shared Function Compare(form As Form, hour As String, minute As String) As List(Of String)
        Dim messages As New List(Of String)
        form.Controls("txtHour").Text = hour
        form.Controls("txtMinute").Text = minute
        Using closer As New Timer With {.Interval = 20}
            AddHandler closer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                        Dim textField = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If textField IsNot Nothing AndAlso box.Visible Then
                            messages.Add(CStr(textField.GetValue(box)))
                            box.Close()
                        End If
                    Next
                End Sub
            closer.Start()
            CType(form.Controls("cmdCompare"), Button).PerformClick()
        End Using
        Return messages
    End Function

    <Fact>
    Public Sub TheProgramStartsWithTheTimeCompareWindow()
        Assert.Same(GetType(frmTimeCompare), GetType(frmTimeCompare).Assembly.EntryPoint.DeclaringType)
    End Sub

    <Fact>
    Public Sub CompareShowsTheTimeThenHowItStandsToTheEnteredOne()
        Dim answers = {"The current time is earlier than the entered time.", "The compared times are the same.", "The current time is later than the entered time."}
        Using form As New frmTimeCompare()
            form.Show()
            Dim hour = CInt(Format(Now, "hh")), minute = CInt(Format(Now, "mm"))
            For Each entered In {({hour - 1, minute}), ({hour + 1, minute}), ({hour, minute - 1}), ({hour, minute + 1}), ({hour, minute}), ({12, minute})}
                Dim before = Format(Now, "hh:mm")
                Dim messages = Compare(form, CStr(entered(0)), CStr(entered(1)))
                Assert.Contains(messages(0), {"The time is " & before & ".", "The time is " & Format(Now, "hh:mm") & "."})
                ' The answer follows the time shown, in case the minute turned over before the click.
                Dim shownHour = CInt(messages(0).Substring(12, 2)), shownMinute = CInt(messages(0).Substring(15, 2))
                ' On a 12-hour clock the 12 o'clock hour comes before 1.
                Dim order = If(shownHour Mod 12 <> entered(0) Mod 12, (shownHour Mod 12).CompareTo(entered(0) Mod 12), shownMinute.CompareTo(entered(1)))
                Assert.Equal({messages(0), answers(Math.Sign(order) + 1)}, messages)
            Next
            Assert.Throws(Of InvalidCastException)(Sub() Compare(form, "", "0"))
        End Using
    End Sub

    <Fact>
    Public Sub ActivatingTheWindowPutsTheCursorInTheHourBox()
        Using form As New frmTimeCompare()
            form.Show()
            GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {EventArgs.Empty})
            Assert.Same(form.Controls("txtHour"), form.ActiveControl)
        End Using
    End Sub
End Class
