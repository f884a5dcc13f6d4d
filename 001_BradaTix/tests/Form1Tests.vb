''' <summary>
''' The later window's jobs, run through the default instances that the program shows: saving a
''' snippet, the dialog that shows the source with coloured syntax, the About box and Exit.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of this class for each test, so each test gets its own database
    ''' folder, which Dispose removes.
    ''' </summary>
    Private ReadOnly database As New TestDatabase

    ''' <summary>Opens the main window as the program starts it.</summary>
    Private Shared Function Start() As Global.BradaTix.Form1
        ' The My.Forms default instance is used, not New, because frmM1 reads the snippet through
        ' that same default instance; a separate Form1 would not be the one it copies from.
        Dim form As Global.BradaTix.Form1 = Global.BradaTix.My.MyProject.Forms.Form1
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Clicks a button that shows a dialog, and acts on the dialog inside its modal loop. A dialog
    ''' that the action leaves open is closed at the next tick, and the test fails.
    ''' </summary>
    Private Shared Sub WhileShown(ByVal dialog As Form, ByVal click As Action, ByVal act As Action)
        Dim failure As Exception = Nothing
        Dim ticks As Integer = 0
        ' Tick is raised on this thread's message loop, so the handler runs while click is still
        ' blocked inside the dialog's modal loop.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       ticks += 1
                                       If ticks = 1 Then
                                           ' An exception from act is stored rather than thrown,
                                           ' so it does not escape into the message loop; it is
                                           ' rethrown once click returns.
                                           Try
                                               act()
                                           Catch ex As Exception
                                               failure = ex
                                           End Try
                                       Else
                                           ' A second tick means act left the dialog open.
                                           ' Stopping the timer and closing the dialog ends the
                                           ' modal loop, and a failure from act is kept ahead of
                                           ' the left-open one.
                                           timer.Stop()
                                           dialog.Close()
                                           failure = If(failure, New Exception(dialog.Name & " was left open."))
                                       End If
                                   End Sub
            timer.Start()
            click()
        End Using
        If failure IsNot Nothing Then
            Throw failure
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the default instances makes the next test's My.Forms access build new forms
        ' instead of reusing these ones.
        Global.BradaTix.My.MyProject.Forms.Form1 = Nothing
        Global.BradaTix.My.MyProject.Forms.frmM1 = Nothing
        Global.BradaTix.My.MyProject.Forms.AboutBox1 = Nothing
        Me.database.Dispose()
    End Sub

    <Fact()> _
    Public Sub Add_SavesTheNewSnippetThroughThisWindow()
        Me.database.Seed("Alpha")
        Dim form As Global.BradaTix.Form1 = Start()

        form.BindingNavigatorAddNewItem.PerformClick()
        form.Language_CategoryComboBox.SelectedItem = "Visual C#"
        form.Code_Snippet_NameTextBox.Text = "Hello"
        form.Code_SnippetRichTextBox.Text = "Console.WriteLine(""Hello"");"
        form.MainCodeBindingNavigatorSaveItem.PerformClick()

        ' Rows come back in Record Number order, so index 1 is the row added after the seeded
        ' Alpha.
        Dim saved As DataRow = Me.database.Rows().Rows(1)
        Assert.Equal(New Object() {"Visual C#", "Hello", "Console.WriteLine(""Hello"");"}, _
            New Object() {saved("Language Category"), saved("Code Snippet Name"), saved("Code Snippet")})
    End Sub

    <Fact()> _
    Public Sub MoveBeforeSave_KeepsEachSnippetsTimeStampAndNotes()
        MoveBeforeSave.Check(Start(), Me.database)
    End Sub

    <Fact()> _
    Public Sub ColoredSyntax_ShowsKeywordsBlueTheCommentGreenAndTheRestBlack()
        Dim form As Global.BradaTix.Form1 = Start()
        form.BindingNavigatorAddNewItem.PerformClick()
        ' The text covers lower-case matching (dim) and a keyword inside the comment that must
        ' turn green. It also covers endpoint, which contains End but not as a whole word, and so
        ' stays black.
        form.Code_SnippetRichTextBox.Text = "dim total As Integer ' Dim the total" & vbLf & "endpoint = total"
        Dim dialog As Global.BradaTix.frmM1 = Global.BradaTix.My.MyProject.Forms.frmM1

        WhileShown(dialog, AddressOf form.Button1.PerformClick, _
            Sub()
                Dim box As RichTextBox = dialog.SourceRichTextBox
                Dim colorOf As Func(Of String, Color) = Function(text)
                                                          ' IndexOf gives the first occurrence, so dim is
                                                          ' found at 0 and total at 4, in the declaration
                                                          ' rather than in the comment.
                                                          box.Select(box.Text.IndexOf(text), text.Length)
                                                          Return box.SelectionColor
                                                      End Function
                Assert.Equal(form.Code_SnippetRichTextBox.Text, box.Text)
                Assert.True(box.ReadOnly)
                Assert.Equal(Color.Blue, colorOf("dim"))
                Assert.Equal(Color.Black, colorOf("total"))
                Assert.Equal(Color.Blue, colorOf("Integer"))
                Assert.Equal(Color.Green, colorOf("' Dim the total"))
                Assert.Equal(Color.Black, colorOf("endpoint = total"))
                ' Closing here ends the modal loop before the second tick, so WhileShown reports
                ' no left-open dialog.
                dialog.Close()
            End Sub)
    End Sub

    <Fact()> _
    Public Sub ColoredSyntax_TakesTheCurrentSnippetEachTimeItIsShown()
        Me.database.Seed("Alpha")
        Dim form As Global.BradaTix.Form1 = Start()
        Dim dialog As Global.BradaTix.frmM1 = Global.BradaTix.My.MyProject.Forms.frmM1
        Dim shown As String = Nothing
        Dim readAndClose As Action = Sub()
                                         shown = dialog.SourceRichTextBox.Text
                                         dialog.Close()
                                     End Sub

        WhileShown(dialog, AddressOf form.Button1.PerformClick, readAndClose)
        Assert.Equal("Source of Alpha", shown)

        ' After Add, the new empty row is current. Showing the same dialog instance again must
        ' then show an empty snippet, which needs frmM1 to read the text whenever it becomes
        ' visible.
        form.BindingNavigatorAddNewItem.PerformClick()
        WhileShown(dialog, AddressOf form.Button1.PerformClick, readAndClose)
        Assert.Equal("", shown)
    End Sub

    <Fact()> _
    Public Sub Info_ShowsTheNameAndVersionAndOkClosesIt()
        Dim form As Global.BradaTix.Form1 = Start()
        Dim about As Global.BradaTix.AboutBox1 = Global.BradaTix.My.MyProject.Forms.AboutBox1
        Dim shown() As String = Nothing

        WhileShown(about, AddressOf form.InfoToolStripButton.PerformClick, _
            Sub()
                shown = New String() {about.LabelProductName.Text, about.LabelVersion.Text}
                about.OKButton.PerformClick()
            End Sub)

        Assert.Equal(New String() {"BradaTix", "Version 1.0.0.0"}, shown)
    End Sub

    <Fact()> _
    Public Sub Exit_ClosesTheMainWindow()
        Dim form As Global.BradaTix.Form1 = Start()

        form.ExitToolStripButton.PerformClick()

        ' Close on a form shown with Show disposes it, so IsDisposed shows the window was closed.
        Assert.True(form.IsDisposed)
    End Sub
End Class
