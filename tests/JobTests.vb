Public Class JobTests
    'Each test begins with new default instances of the forms on the thread it runs on.
    Private Shared Sub NewForms()
        MyProject.Forms.Form1 = Nothing
        MyProject.Forms.clipboardview = Nothing
    End Sub

    'Lets Form1's timer tick.
    Private Shared Sub Pump()
        Dim until = Now.AddMilliseconds(1200)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Shared Sub CloseForm1WithTheViewHidden(sender As Object, e As EventArgs)
        If Not MyProject.Forms.Form1.Visible Then Return
        RemoveHandler Application.Idle, AddressOf CloseForm1WithTheViewHidden
        Assert.Equal("Syntax Assist", MyProject.Forms.Form1.Text)
        MyProject.Forms.Form1.Button1.PerformClick()
        MyProject.Forms.clipboardview.Close()
        MyProject.Forms.Form1.Close()
    End Sub

    Private Shared Sub ExitWithTheViewOpen(sender As Object, e As EventArgs)
        If Not MyProject.Forms.Form1.Visible Then Return
        RemoveHandler Application.Idle, AddressOf ExitWithTheViewOpen
        MyProject.Forms.Form1.Button1.PerformClick()
        Application.Exit()
    End Sub

    <Theory, InlineData(False), InlineData(True)> Sub StartShowsForm1AndClosingItEndsTheProgram(byExit As Boolean)
        Dim failure As Exception = Nothing
        Dim program As New Threading.Thread(Sub()
                                                AddHandler Application.Idle, If(byExit, AddressOf ExitWithTheViewOpen, New EventHandler(AddressOf CloseForm1WithTheViewHidden))
                                                Try
                                                    MyProject.Application.Run(New String() {})
                                                Catch ex As Exception
                                                    failure = ex
                                                End Try
                                            End Sub)
        program.IsBackground = True
        program.Start()
        Assert.True(program.Join(20000))
        Assert.Null(failure)
    End Sub

    <Fact> Sub RecordsEachNewCopiedText()
        NewForms()
        Clipboard.Clear()
        MyProject.Forms.Form1.Show()
        Pump()
        Assert.Empty(MyProject.Forms.clipboardview.ListBox1.Items)
        For Each copied In {"one", "one", "two", "one"}
            Clipboard.SetText(copied)
            Pump()
        Next
        Assert.Equal({"one", "two", "one"}, MyProject.Forms.clipboardview.ListBox1.Items.Cast(Of String))
    End Sub

    <Fact> Sub OpensTheViewBesideForm1AndClosingOnlyHidesIt()
        NewForms()
        Dim view = MyProject.Forms.clipboardview
        MyProject.Forms.Form1.Show()
        MyProject.Forms.Form1.Button1.PerformClick()
        Assert.True(view.Visible)
        Assert.Equal(MyProject.Forms.Form1.Left + 20, view.Left)
        Assert.Equal(MyProject.Forms.Form1.Top + 20, view.Top)
        view.ListBox1.Items.Add("kept")
        view.Close()
        Assert.False(view.Visible)
        MyProject.Forms.Form1.Button1.PerformClick()
        Assert.Equal(FormWindowState.Normal, view.WindowState)
        Assert.Equal("kept", view.ListBox1.Items(0))
    End Sub

    <Fact> Sub PutsOnlyASelectedEntryIntoTheClipboard()
        NewForms()
        Dim view = MyProject.Forms.clipboardview
        view.Show()
        view.ListBox1.Items.Add("entry")
        Clipboard.SetText("before")
        view.Button1.PerformClick()
        Assert.Equal("before", Clipboard.GetText)
        view.ListBox1.SelectedIndex = 0
        view.Button1.PerformClick()
        Assert.Equal("entry", Clipboard.GetText)
    End Sub

    <Fact> Sub ClearAllEmptiesTheList()
        NewForms()
        MyProject.Forms.clipboardview.Show()
        MyProject.Forms.clipboardview.ListBox1.Items.Add("entry")
        MyProject.Forms.clipboardview.Button2.PerformClick()
        Assert.Empty(MyProject.Forms.clipboardview.ListBox1.Items)
    End Sub

    <Fact> Sub ResizingTheViewResizesTheList()
        NewForms()
        MyProject.Forms.clipboardview.Size = New Drawing.Size(400, 300)
        Assert.Equal(381, MyProject.Forms.clipboardview.ListBox1.Width)
        Assert.Equal(240, MyProject.Forms.clipboardview.ListBox1.Height)
    End Sub

    <Fact> Sub SelectionChangePastFiveHundredEntriesEmptiesTheList()
        NewForms()
        Dim list = MyProject.Forms.clipboardview.ListBox1
        For i = 1 To 500
            list.Items.Add(i)
        Next
        list.SelectedIndex = 0
        Assert.Equal(500, list.Items.Count)
        list.Items.Add(501)
        list.SelectedIndex = 1
        Assert.Empty(list.Items)
    End Sub
End Class
