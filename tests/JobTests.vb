' The three jobs, each through the main form as the program creates it (its default instance).
Public Class JobTests

    ' Runs a test on a thread of its own, where My.Forms gives a new main form, and closes it.
    Private Shared Sub WithMainForm(test As Action(Of Form1))
        ' Holds any exception from the form thread so that it can be raised again on the test's
        ' own thread after Join.
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    ' Showing the form first raises its Load event before the test body touches
                    ' its controls.
                    My.Forms.Form1.Show()
                    test(My.Forms.Form1)
                Catch ex As Exception
                    failure = ex
                Finally
                    ' Runs even when the test fails, so no form is left open on the finished
                    ' thread.
                    My.Forms.Form1.Close()
                End Try
            End Sub)
        ' Windows Forms needs a single-threaded apartment, and the state must be set before Start.
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        ' Capture keeps the original stack trace when the exception is thrown again.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    <Fact>
    Public Sub Start_FillsEachListWithItsFileLinesInOrder()
        WithMainForm(
            Sub(main)
                For Each list In {Tuple.Create(main.ListBox7, "a5.txt"), Tuple.Create(main.ListBox2, "aa2.txt")}
                    ' a5.txt ends in a line break, as files saved on Windows do, and aa2.txt does not.
                    Dim lines = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, list.Item2), Text.Encoding.GetEncoding(1256))
                    ' ReadAllLines drops a final line break, so a5.txt gives no empty last item to
                    ' expect.
                    Assert.Equal(lines, list.Item1.Items.Cast(Of String)())
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClick_ShowsTheRowInAMessageBox()
        WithMainForm(
            Sub(main)
                main.ListBox3.SelectedIndex = 1
                Dim shown As String = Nothing
                ' A Tick handler runs on this thread's message loop, which the modal box keeps
                ' pumping while OnDoubleClick is still blocked.
                Dim closer As New Timer With {.Interval = 100}
                AddHandler closer.Tick,
                    Sub()
                        ' ToList copies the matches first, because closing a form changes
                        ' OpenForms during the loop.
                        For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                            shown = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                            box.Close()
                        Next
                    End Sub
                closer.Start()
                ' OnDoubleClick is protected, so it is called by reflection, and it returns only
                ' once the timer has closed the box.
                GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.ListBox3, {EventArgs.Empty})
                closer.Stop()
                Assert.Equal(main.ListBox3.Items(1), shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub Button_ShowsTheSelectedSayingOnTheDesktop_AgainAfterClose()
        WithMainForm(
            Sub(main)
                ' d_Load reads the first list box of the selected tab, so this tab must hold
                ' ListBox7.
                main.TabControl1.SelectedIndex = 6
                main.ListBox7.SelectedIndex = 1
                main.Button1.PerformClick()
                Assert.Equal(main.ListBox7.SelectedItem, My.Forms.d.Label1.Text)
                My.Forms.d.Close()
                ' The closed default instance is disposed, so My.Forms.d yields a new window here.
                main.Button1.PerformClick()
                Assert.True(My.Forms.d.Visible)
                My.Forms.d.Close()
            End Sub)
    End Sub
End Class
