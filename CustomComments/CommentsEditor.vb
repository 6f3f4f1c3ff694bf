''' <summary>
''' The dialog where the teacher adds, changes and removes custom comments. It works on a copy, so
''' the comments stay as they were unless the teacher closes it with Aceptar.
''' </summary>
Friend Class CommentsEditor
    Inherits Form

    ''' <summary>
    ''' Copy of the caller's comments that every button edits, kept in the same order as the list
    ''' box. Comments.EditComments takes it only after Aceptar.
    ''' </summary>
    Public ReadOnly Edited As List(Of CustomComment)
    Private ReadOnly commentList As New ListBox With {.Name = "CommentList", .Bounds = New Drawing.Rectangle(10, 10, 200, 240)}
    Private ReadOnly titleBox As New TextBox With {.Name = "TitleBox", .Bounds = New Drawing.Rectangle(220, 30, 300, 20)}
    Private ReadOnly bodyBox As New TextBox With {.Name = "BodyBox", .Multiline = True, .AcceptsReturn = True, .Bounds = New Drawing.Rectangle(220, 75, 300, 135)}

    Public Sub New(ByVal comments As List(Of CustomComment))
        ' Builds a new list, so Agregar and Quitar never touch the caller's list. Cancelar
        ' therefore leaves it as it was.
        Edited = comments.Select(Function(c) New CustomComment(c.Title, c.Text)).ToList()
        Text = "Mis comentarios"
        ClientSize = New Drawing.Size(530, 300)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Controls.AddRange({commentList, titleBox, bodyBox,
                           New Label With {.Text = "Título", .Bounds = New Drawing.Rectangle(220, 10, 300, 18)},
                           New Label With {.Text = "Texto", .Bounds = New Drawing.Rectangle(220, 55, 300, 18)},
                           NewButton("AddButton", "Agregar", 220, AddressOf AddComment),
                           NewButton("ChangeButton", "Cambiar", 320, AddressOf ChangeComment),
                           NewButton("RemoveButton", "Quitar", 420, AddressOf RemoveComment)})
        ' These have no click handler. Their DialogResult alone closes the dialog with OK or
        ' Cancel. Top moves them below the edit row that NewButton puts at 220.
        Dim okButton As Button = NewButton("OkButton", "Aceptar", 320, Nothing)
        Dim cancelEditButton As Button = NewButton("CancelEditButton", "Cancelar", 420, Nothing)
        okButton.Top = 260
        okButton.DialogResult = DialogResult.OK
        cancelEditButton.Top = 260
        cancelEditButton.DialogResult = DialogResult.Cancel
        Controls.AddRange({okButton, cancelEditButton})
        ' Enter accepts and Esc cancels. In bodyBox, AcceptsReturn makes Enter insert a new line
        ' instead.
        AcceptButton = okButton
        CancelButton = cancelEditButton
        AddHandler commentList.SelectedIndexChanged, AddressOf ShowSelected
        ' Starts with nothing selected, so both text boxes start empty.
        ShowComments(-1)
    End Sub

    Private Function NewButton(ByVal name As String, ByVal label As String, ByVal left As Integer, ByVal click As EventHandler) As Button
        Dim button As New Button With {.Name = name, .Text = label, .Bounds = New Drawing.Rectangle(left, 220, 95, 28)}
        If click IsNot Nothing Then AddHandler button.Click, click
        Return button
    End Function

    ''' <summary>
    ''' Rebuilds the list from Edited, so list index i is always Edited(i). Setting SelectedIndex
    ''' runs ShowSelected. A value of -1 leaves the boxes as they are.
    ''' </summary>
    Private Sub ShowComments(ByVal selected As Integer)
        commentList.Items.Clear()
        commentList.Items.AddRange(Edited.Select(Function(c) c.Title).ToArray())
        commentList.SelectedIndex = selected
    End Sub

    Private Sub ShowSelected(ByVal sender As Object, ByVal e As EventArgs)
        If commentList.SelectedIndex >= 0 Then
            titleBox.Text = Edited(commentList.SelectedIndex).Title
            bodyBox.Text = Edited(commentList.SelectedIndex).Text
        End If
    End Sub

    ''' <summary>
    ''' Takes the boxes as they are, even when empty or duplicated. It then selects the new last
    ''' entry: with 3 comments, index 3.
    ''' </summary>
    Private Sub AddComment(ByVal sender As Object, ByVal e As EventArgs)
        Edited.Add(New CustomComment(titleBox.Text, bodyBox.Text))
        ShowComments(Edited.Count - 1)
    End Sub

    Private Sub ChangeComment(ByVal sender As Object, ByVal e As EventArgs)
        ' Read before ShowComments clears the list and loses the selection.
        Dim selected As Integer = commentList.SelectedIndex
        If selected >= 0 Then
            Edited(selected) = New CustomComment(titleBox.Text, bodyBox.Text)
            ShowComments(selected)
        End If
    End Sub

    Private Sub RemoveComment(ByVal sender As Object, ByVal e As EventArgs)
        If commentList.SelectedIndex >= 0 Then
            Edited.RemoveAt(commentList.SelectedIndex)
            ' Nothing stays selected, but the boxes keep the removed text, so Agregar can restore
            ' it.
            ShowComments(-1)
        End If
    End Sub
End Class
