''' <summary>
''' The teacher's own comments, each a title and a text. They are saved in a file in the user's
''' application data folder, so they outlast Word, and the ribbon's dynamic menu lists them.
''' </summary>
Public Class Comments
    Private Shared ReadOnly CustomUI As XNamespace = "http://schemas.microsoft.com/office/2006/01/customui"
    ' The menu's buttons are named by this prefix and the comment's place in the list.
    Private Const ButtonPrefix As String = "CustomComment"

    Private ribbon As IRibbonUI
    Private items As New List(Of CustomComment)

    Public Sub New()
        If File.Exists(FilePath) Then
            For Each element As XElement In XDocument.Load(FilePath).Root.Elements("comment")
                items.Add(New CustomComment(element.@title, element.Value))
            Next
        End If
    End Sub

    Private Shared ReadOnly Property FilePath As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "CustomComments", "Comments.xml")
        End Get
    End Property

    Public Sub OnRibbonLoaded(ByVal ribbon As IRibbonUI)
        Me.ribbon = ribbon
    End Sub

    Public Function RootMenuGetVisible(ByVal control As IRibbonControl) As Boolean
        Return items.Count > 0
    End Function

    Public Function RootMenuGetLabel(ByVal control As IRibbonControl) As String
        Return "Mis comentarios"
    End Function

    ''' <summary>
    ''' The dynamic menu: one button per custom comment, which inserts it when clicked.
    ''' </summary>
    Public Function RootMenuGetContent(ByVal control As IRibbonControl) As String
        Dim menu As New XElement(CustomUI + "menu")
        For i As Integer = 0 To items.Count - 1
            menu.Add(New XElement(CustomUI + "button",
                                  New XAttribute("id", ButtonPrefix & i),
                                  New XAttribute("label", items(i).Title),
                                  New XAttribute("onAction", "InsertCustomComment"),
                                  New XAttribute("getSupertip", "RootMenuGetCommentText")))
        Next
        Return menu.ToString()
    End Function

    ''' <summary>
    ''' The text of the custom comment whose menu button control is.
    ''' </summary>
    Public Function RootMenuGetCommentText(ByVal control As IRibbonControl) As String
        Return items(CInt(control.Id.Substring(ButtonPrefix.Length))).Text
    End Function

    ''' <summary>
    ''' Opens the editor. OK saves the edited comments and invalidates the ribbon, so Word asks
    ''' for the menu again; Cancel changes nothing.
    ''' </summary>
    Public Sub EditComments(ByVal control As IRibbonControl)
        Using editor As New CommentsEditor(items)
            If editor.ShowDialog() = DialogResult.OK Then
                items = editor.Edited
                Directory.CreateDirectory(Path.GetDirectoryName(FilePath))
                Dim saved As XElement = <comments><%= From item In items Select <comment title=<%= item.Title %>><%= item.Text %></comment> %></comments>
                saved.Save(FilePath)
                ribbon.Invalidate()
            End If
        End Using
    End Sub
End Class

Friend Class CustomComment
    Public Title As String
    Public Text As String

    Public Sub New(ByVal title As String, ByVal text As String)
        Me.Title = title
        Me.Text = text
    End Sub
End Class
