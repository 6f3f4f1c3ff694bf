' Stand-in for Word's object model: one document, its comments and the selection, holding only
' what the add-in types. Word itself is not rebuilt here.
Namespace Microsoft.Office.Interop.Word

    ''' <summary>
    ''' The text of the document body or of one comment.
    ''' </summary>
    Public Class Story
        Public Text As String = ""
    End Class

    ''' <summary>
    ''' The characters from Start up to End of one story.
    ''' </summary>
    Public Class Range
        Public ReadOnly Story As Story
        Public ReadOnly Start As Integer
        Public ReadOnly [End] As Integer

        Public Sub New(ByVal story As Story, ByVal start As Integer, ByVal [end] As Integer)
            Me.Story = story
            Me.Start = start
            Me.End = [end]
        End Sub

        Public ReadOnly Property Text As String
            Get
                Return Story.Text.Substring(Start, [End] - Start)
            End Get
        End Property
    End Class

    Public Class Comment
        ''' <summary>The document text the comment is anchored on.</summary>
        Public ReadOnly Scope As Range
        Private ReadOnly body As New Story()

        Public Sub New(ByVal scope As Range)
            Me.Scope = scope
        End Sub

        ''' <summary>The comment's own text.</summary>
        Public ReadOnly Property Range As Range
            Get
                Return New Range(body, 0, body.Text.Length)
            End Get
        End Property
    End Class

    Public Class Comments
        Inherits System.Collections.ObjectModel.Collection(Of Comment)

        Private ReadOnly selection As Selection

        Public Sub New(ByVal selection As Selection)
            Me.selection = selection
        End Sub

        ''' <summary>
        ''' Anchors a new comment on range and moves the selection into the comment's empty text.
        ''' </summary>
        Public Overloads Function Add(ByVal range As Range) As Comment
            Dim comment As New Comment(range)
            Add(comment)
            selection.Range = comment.Range
            Return comment
        End Function
    End Class

    Public Class Selection
        Public Range As Range
        Public ReadOnly Comments As Comments

        Public Sub New(ByVal range As Range)
            Me.Range = range
            Comments = New Comments(Me)
        End Sub

        ''' <summary>Selects the characters from start up to end of the selection's story.</summary>
        Public Sub SetRange(ByVal start As Integer, ByVal [end] As Integer)
            Range = New Range(Range.Story, start, [end])
        End Sub

        ''' <summary>
        ''' Types text in place of the selected characters and leaves the selection after it.
        ''' </summary>
        Public Sub TypeText(ByVal text As String)
            Dim story As Story = Range.Story
            story.Text = story.Text.Remove(Range.Start, Range.End - Range.Start).Insert(Range.Start, text)
            SetRange(Range.Start + text.Length, Range.Start + text.Length)
        End Sub
    End Class

    Public Class Application
        Public ReadOnly Document As New Story()
        Public ReadOnly Selection As Selection

        ''' <summary>Opens a document holding text, with the insertion point at its start.</summary>
        Public Sub New(ByVal text As String)
            Document.Text = text
            Selection = New Selection(New Range(Document, 0, 0))
        End Sub
    End Class

End Namespace
