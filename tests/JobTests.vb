' One test a job, through the program's own forms. Needs DISPLAY (Xvfb).
Public Class JobTests
    Implements IDisposable

    ' The default instance, as Form2 and My.MyApplication reach it.
    Private Shared Property Main As Form1
        Get
            ' Reads the program's default Form1 instance; after it is set to Nothing, the next
            ' read builds a fresh Form1.
            Return EDH_SimpleCounter.My.MyProject.Forms.Form1
        End Get
        Set(value As Form1)
            EDH_SimpleCounter.My.MyProject.Forms.Form1 = value
        End Set
    End Property

    Private Shared Function Shown() As Form1
        ' Showing the form gives a live window, so Left and Top reflect real position changes in
        ' the drag test.
        Main.Show()
        Return Main
    End Function

    ' Raises a control's mouse event as a press or move would.
    Private Shared Sub Mouse(target As Control, handler As String, button As MouseButtons, x As Integer, y As Integer)
        ' Calls Control's non-public handler by name, such as OnMouseDown, on the target, which
        ' raises the matching event with one click and no wheel delta, as a real press or move
        ' would.
        GetType(Control).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Dropping the default instance means every test starts from a new Form1 with its total at
        ' 40.
        Main = Nothing
    End Sub

    <Fact>
    Public Sub StartShowsTheDefaultForm1AndCloseItemEndsTheProgram()
        Dim app As New EDH_SimpleCounter.My.MyApplication()
        Dim seen As String = Nothing, ticks As Integer
        ' app.Run blocks in its message loop, so a timer ticking on that loop inspects the form
        ' and then ends the run.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    ticks += 1
                    ' A second tick only happens if the close item left the loop running;
                    ' ExitThread stops it so the test cannot hang, and the tick count of 2 then
                    ' fails.
                    If ticks > 1 Then Application.ExitThread() : Return ' 閉じる did not end the program
                    Dim form As Form = Application.OpenForms(0)
                    ' Booleans join as True and FormBorderStyle.None as None, giving the expected
                    ' pipe-separated string.
                    seen = String.Join("|", form Is Main, form.TopMost, form.FormBorderStyle, form.BackgroundImage IsNot Nothing, form.Icon IsNot Nothing, Main.PName.Text, Main.LabelG.Text, Main.Life.Text, Main.Button1.Text)
                    Main.閉じるToolStripMenuItem.PerformClick()
                End Sub
            timer.Start()
            app.Run(New String() {})
        End Using
        Assert.Equal("True|True|None|True|True|Name|ジェネラル|40|▼", seen)
        Assert.Equal(1, ticks)
    End Sub

    <Fact>
    Public Sub DownButtonLowersTheTotal()
        Dim form As Form1 = Shown()
        ' Each click lowers the total by one: 40 becomes 39, then 38.
        form.Button1.PerformClick()
        Assert.Equal("39", form.Life.Text)
        form.Button1.PerformClick()
        Assert.Equal("38", form.Life.Text)
    End Sub

    <Fact>
    Public Sub PressOnTheTotalRaisesIt()
        Dim form As Form1 = Shown()
        ' A left press at (5, 5) raises 40 to 41.
        Mouse(form.Life, "OnMouseDown", MouseButtons.Left, 5, 5)
        Assert.Equal("41", form.Life.Text)
    End Sub

    <Fact>
    Public Sub LeftDragMovesTheWindowByTheCursorsShift()
        Dim form As Form1 = Shown()
        Dim left As Integer = form.Left, top As Integer = form.Top
        Mouse(form, "OnMouseDown", MouseButtons.Left, 10, 10)
        ' Moving from (10, 10) to (15, 13) with Left held shifts the window by (5, 3).
        Mouse(form, "OnMouseMove", MouseButtons.Left, 15, 13)
        Assert.Equal({left + 5, top + 3}, {form.Left, form.Top})
        ' A move with only Right held must leave the window where it is.
        Mouse(form, "OnMouseMove", MouseButtons.Right, 40, 40)
        Assert.Equal({left + 5, top + 3}, {form.Left, form.Top})
    End Sub

    <Fact>
    Public Sub SettingsDialogWritesBothNamesIntoTheMainWindow()
        Dim form As Form1 = Shown()
        ' The empty pair checks that blank names also overwrite the previous ones.
        For Each names In {({"Alice", "Atraxa"}), ({"", ""})}
            Dim ticks As Integer = 0
            Using timer As New Timer With {.Interval = 200}
                AddHandler timer.Tick,
                    Sub()
                        ticks += 1
                        ' Single throws unless exactly one Form2 is open.
                        Dim dialog As Form2 = Application.OpenForms.OfType(Of Form2)().Single()
                        ' A second tick means OK did not close the dialog; closing it here lets
                        ' the menu click return, and ticks = 2 then fails the test.
                        If ticks > 1 Then dialog.Close() : Return ' OK did not close the dialog
                        dialog.TextBox1.Text = names(0)
                        dialog.TextBox2.Text = names(1)
                        dialog.Button1.PerformClick()
                    End Sub
                timer.Start()
                form.設定ToolStripMenuItem.PerformClick()
            End Using
            Assert.Equal(1, ticks)
            Assert.Equal(names, {form.PName.Text, form.LabelG.Text})
        Next
    End Sub

    <Fact>
    Public Sub ResetPutsTheTotalBackTo40()
        Dim form As Form1 = Shown()
        ' Lowering the total to 39 first shows that reset actively sets 40 again.
        form.Button1.PerformClick()
        form.リセットToolStripMenuItem.PerformClick()
        Assert.Equal("40", form.Life.Text)
    End Sub
End Class
