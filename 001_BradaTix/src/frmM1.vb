''' <summary>
''' Shows the main window's current snippet in a rich text box, with its keywords coloured blue and
''' its comments green. Each time the form becomes visible, it copies the text from Form1's default
''' instance. ColorMatches then runs once for each pattern, selecting every match and setting that
''' selection's colour. Comments are coloured after keywords, so a keyword inside a comment, as in '
''' Dim the total, ends up green.
''' </summary>
Public Class frmM1

    ' Visual Basic's keywords, matched as whole words in any case.
    Private Shared ReadOnly Keywords As New Regex("\b(?:AddHandler|AddressOf|Alias|And|AndAlso|As|Boolean|ByRef|Byte|ByVal|Call|Case|Catch|CBool|CByte|CChar|CDate|CDbl|CDec|Char|CInt|Class|CLng|CObj|Const|Continue|CSByte|CShort|CSng|CStr|CType|CUInt|CULng|CUShort|Date|Decimal|Declare|Default|Delegate|Dim|DirectCast|Do|Double|Each|Else|ElseIf|End|Enum|Erase|Error|Event|Exit|False|Finally|For|Friend|Function|Get|GetType|Global|GoSub|GoTo|Handles|If|Implements|Imports|In|Inherits|Integer|Interface|Is|IsNot|Let|Lib|Like|Long|Loop|Me|Mod|Module|MustInherit|MustOverride|MyBase|MyClass|Namespace|Narrowing|New|Next|Not|Nothing|NotInheritable|NotOverridable|Object|Of|On|Operator|Option|Optional|Or|OrElse|Overloads|Overridable|Overrides|ParamArray|Partial|Private|Property|Protected|Public|RaiseEvent|ReadOnly|ReDim|RemoveHandler|Resume|Return|SByte|Select|Set|Shadows|Shared|Short|Single|Static|Step|Stop|String|Structure|Sub|SyncLock|Then|Throw|To|True|Try|TryCast|TypeOf|UInteger|ULong|UShort|Using|When|While|Widening|With|WithEvents|WriteOnly|Xor)\b", RegexOptions.IgnoreCase)

    ' A comment runs from ' to the end of its line.
    Private Shared ReadOnly Comment As New Regex("'.*$", RegexOptions.Multiline)

    Private Sub frmM1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The default instance is shown again after it is closed, so the source is taken each time.
        If Me.Visible Then
            Me.SourceRichTextBox.Text = My.Forms.Form1.Code_SnippetRichTextBox.Text
            Me.ColorMatches(Keywords, Color.Blue)
            Me.ColorMatches(Comment, Color.Green)
            ' Collapses the selection to the start, so the last coloured match is not left
            ' selected.
            Me.SourceRichTextBox.Select(0, 0)
        End If
    End Sub

    Private Sub ColorMatches(ByVal pattern As Regex, ByVal color As Color)
        ' Matches come from the box's own Text, so their Index and Length are valid Select
        ' positions.
        For Each found As Match In pattern.Matches(Me.SourceRichTextBox.Text)
            Me.SourceRichTextBox.Select(found.Index, found.Length)
            Me.SourceRichTextBox.SelectionColor = color
        Next
    End Sub
End Class
