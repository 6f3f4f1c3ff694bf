''' <summary>
''' Drives the custom comment editor through its form controls by name, then checks the outcome
''' through a second add-in connected to a new document, so the saved comments have to outlast the
''' add-in that wrote them. The first test adds three comments, removes the third, changes the first
''' and accepts, then expects a two-item menu whose first item supplies its supertip and inserts its
''' comment on the selection. The second test cancels after an add and expects no ribbon refresh and
''' a hidden root menu.
''' </summary>
Public Class CustomCommentsTests
    Inherits AddInTest

    <Fact>
    Public Sub EditedCommentsAreSavedAndInsertedFromTheMenu()
        Dim ribbon As New RibbonUI()
        Dim afterEnter As DialogResult
        EditComments(Connect(New Word.Application(""), ribbon:=ribbon),
                     Sub(editor)
                         Enter(editor, "Uno", "Texto uno", "AddButton")
                         Enter(editor, "Dos", "Texto dos", "AddButton")
                         ' Enter, as the message loop hands it to the text box (WM_KEYDOWN), starts a new line there and
                         ' leaves the editor open.
                         Dim body As Control = editor.Controls.Find("BodyBox", True)(0)
                         body.PreProcessMessage(Message.Create(body.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero))
                         ' Read here inside the edit callback, because by the time EditComments
                         ' returns the editor has been closed by OK and its result no longer
                         ' reflects the Enter key.
                         afterEnter = editor.DialogResult
                         Enter(editor, "Tres", "Texto tres", "AddButton")
                         ' Index 2 is "Tres", the third one added, so removing it leaves "Uno" and
                         ' "Dos".
                         SelectComment(editor, 2)
                         Click(editor, "RemoveButton")
                         SelectComment(editor, 0)
                         ' The angle brackets, ampersand and quotes check that the title survives
                         ' saving and the menu's XML unchanged, since the label is compared after
                         ' XElement.Parse.
                         Enter(editor, "Tesis <débil> & ""vaga""", "Defina la tesis.", "ChangeButton")
                         Click(editor, "OkButton")
                     End Sub)
        ' Exactly one refresh for the whole session: the Add, Remove and Change clicks together
        ' with OK must not each invalidate the ribbon.
        Assert.Equal(1, ribbon.InvalidateCount)
        Assert.Equal(DialogResult.None, afterEnter)

        ' A new add-in, as when Word starts again, finds them in the file.
        Dim application As Word.Application = Document("La tesis es esta.", 3, 8)
        Dim addIn As ConnectEsp39 = Connect(application)
        Dim root As New RibbonControl("RootMenu")
        Assert.True(addIn.RootMenuGetVisible(root))
        Dim menu As XElement = XElement.Parse(addIn.RootMenuGetContent(root))
        Assert.Equal("{http://schemas.microsoft.com/office/2006/01/customui}menu", menu.Name.ToString())
        ' The changed comment replaced "Uno" in place, so it still comes before "Dos".
        Assert.Equal({"Tesis <débil> & ""vaga""", "Dos"}, menu.Elements().Select(Function(b) b.@label))
        Dim first As XElement = menu.Elements().First()
        Assert.Equal("Defina la tesis.", Callback(addIn, first.@getSupertip, first.@id))
        ' Invoking the item's onAction leaves the document text as it was and adds a single
        ' comment on the selection, holding the body typed in the editor.
        Callback(addIn, first.@onAction, first.@id)
        Assert.Equal("La tesis es esta.", application.Document.Text)
        Assert.Equal("tesis", application.Selection.Comments.Single().Scope.Text)
        Assert.Equal("Defina la tesis.", application.Selection.Comments.Single().Range.Text)
    End Sub

    <Fact>
    Public Sub CancelLeavesTheCommentsAsTheyWere()
        Dim ribbon As New RibbonUI()
        EditComments(Connect(New Word.Application(""), ribbon:=ribbon),
                     Sub(editor)
                         Enter(editor, "Uno", "Texto uno", "AddButton")
                         Click(editor, "CancelEditButton")
                     End Sub)
        Assert.Equal(0, ribbon.InvalidateCount)
        Assert.False(Connect(New Word.Application("")).RootMenuGetVisible(New RibbonControl("RootMenu")))
    End Sub
End Class
