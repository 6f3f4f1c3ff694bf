''' <summary>
''' Calls every remark handler of the add-in on its own new document and checks what it leaves
''' behind. Handlers are found by reflection as public Subs taking one IRibbonControl, minus the two
''' excluded lists. Each must anchor exactly one non-empty comment on the selected word without
''' changing the text. Closing remarks are checked separately: each types text after the end of the
''' paper and adds no comment.
''' </summary>
Public Class RemarkTests
    Inherits AddInTest

    ' The closing remarks type into the paper itself.
    Private Shared ReadOnly ClosingRemarks As String() = {"PleaseRereadAssignmentInstructions", "GrammaticalDisruption", "PaperLongandWordy",
        "TooMuchDetail", "TooLittleInformation", "SubstantialPlagiarism", "LackingEvidence", "GoodOrganizationandTransitions",
        "Greatformatting", "InterestingTopic", "OutstandingPaper", "GreatImprovement"}
    ' These open a page or a dialog, or insert what the teacher wrote.
    Private Shared ReadOnly OtherButtons As String() = {"shareemail", "sharetwitter", "sharefacebook", "sharelinkedin", "sharetumblr",
        "sharedelicious", "sharestumbleupon", "suggestcomment", "helpFAQ", "helpmybuttons", "helpotherproducts", "helpcontactus",
        "EditComments", "InsertCustomComment"}

    <Fact>
    Public Sub RemarkButtonsAddOneCommentOnTheSelection()
        Dim handlers = GetType(ConnectEsp39).GetMethods().Where(Function(m) m.ReturnType Is GetType(Void) AndAlso
            m.GetParameters().Select(Function(p) p.ParameterType).SequenceEqual({GetType(IRibbonControl)}) AndAlso
            Not ClosingRemarks.Concat(OtherButtons).Contains(m.Name)).ToList()
        ' Pins the handler count, so adding, removing or renaming a handler into or out of the
        ' excluded lists fails here.
        Assert.Equal(288, handlers.Count)
        ' Failing names are collected, so one run reports every faulty handler instead of stopping
        ' at the first.
        Dim faults As New List(Of String)
        For Each handler In handlers
            ' Characters 3 to 8 of this text are "texto", which the comment's scope must equal.
            Dim application As Word.Application = Document("Un texto sin mayúscula.", 3, 8)
            handler.Invoke(Connect(application), {New RibbonControl(handler.Name)})
            Dim comments = application.Selection.Comments
            If application.Document.Text <> "Un texto sin mayúscula." OrElse comments.Count <> 1 OrElse
               comments(0).Scope.Text <> "texto" OrElse comments(0).Range.Text = "" Then faults.Add(handler.Name)
        Next
        Assert.Empty(faults)
    End Sub

    <Fact>
    Public Sub ClosingRemarksAreTypedIntoThePaper()
        For Each remark In ClosingRemarks
            ' Position 16 is the length of "Fin del trabajo.", so the insertion point sits at the
            ' end and typed text is appended.
            Dim application As Word.Application = Document("Fin del trabajo.", 16, 16)
            Callback(Connect(application), remark, remark)
            Assert.StartsWith("Fin del trabajo.", application.Document.Text)
            ' More than 40 characters means at least 24 were typed; the remark name is the message
            ' that identifies which one failed.
            Assert.True(application.Document.Text.Length > 40, remark)
            Assert.Empty(application.Selection.Comments)
        Next
    End Sub
End Class
