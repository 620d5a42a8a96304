Namespace DllTest

    Public Class FunctionTestFormTests

        <Fact>
        Public Sub Button1ShowsFunction1OfOneAndTwo()
            Dim form As New Global.FunctionTest.FunctionTest()
            Dim shown As String = Nothing
            ' MsgBox is modal: the timer runs in its loop, reads the box's text and closes it.
            Dim closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        If open.GetType().Name.Contains("MessageBox") Then
                            ' The timer is stopped first so that no further tick runs while this
                            ' box is closing.
                            closer.Stop()
                            ' The box's text sits in a non-public instance field, so it is read by
                            ' reflection before the box is closed.
                            shown = CStr(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(open))
                            open.Close()
                            Exit For
                        End If
                    Next
                End Sub
            form.Show()
            closer.Start()
            Try
                ' This call blocks inside the modal box until the timer closes it.
                CType(form.Controls.Find("Button1", True)(0), Button).PerformClick()
            Finally
                ' The timer and form are released even if the click throws.
                closer.Dispose()
                form.Close()
            End Try
            ' If no box was found, shown stays Nothing and this check fails.
            Assert.Equal("3", shown)
        End Sub

    End Class

End Namespace
