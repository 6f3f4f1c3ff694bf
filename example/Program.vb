''' <summary>
''' Plays Word's part for the add-in: opens a document, selects part of it, loads ConnectEsp39 and
''' its ribbon, clicks the given controls and prints the document with its comments.
''' Usage: Example text start end [control id ...]
''' </summary>
Module Program
    Private addIn As ConnectEsp39

    Function Main(ByVal args As String()) As Integer
        Dim application As New Word.Application(args(0))
        application.Selection.SetRange(CInt(args(1)), CInt(args(2)))
        addIn = New ConnectEsp39()
        Try
            addIn.OnConnection(application, ext_ConnectMode.ext_cm_Startup, Nothing, Nothing)
        Catch ex As Exception
            ' Word doesn't load an add-in whose connection fails.
            Console.WriteLine(ex.Message)
            Return 1
        End Try

        Dim markup As XElement = XElement.Parse(addIn.GetCustomUI("Microsoft.Word.Document"))
        Callback(markup.@onLoad, New RibbonUI())
        For Each image As XAttribute In markup.Descendants().Attributes("image")
            Callback(markup.@loadImage, image.Value)
        Next
        For Each menu As XElement In markup.Descendants().Where(Function(e) e.@getContent IsNot Nothing).ToList()
            menu.Add(XElement.Parse(Callback(menu.@getContent, New RibbonControl(menu.@id))))
        Next

        If args.Length = 3 Then
            For Each control As XElement In markup.Descendants().Where(Function(e) e.@id IsNot Nothing)
                Dim label As String = If(control.@label, Callback(control.@getLabel, New RibbonControl(control.@id)))
                Console.WriteLine("{0}{1} ""{2}""{3}{4}", New String(" "c, 2 * control.Ancestors().Count() - 6), control.@id, label,
                                  If(Holds(control, "getEnabled"), "", " (disabled)"), If(Holds(control, "getVisible"), "", " (hidden)"))
            Next
            Return 0
        End If

        For Each id As String In args.Skip(3)
            Dim control As XElement = markup.Descendants().FirstOrDefault(Function(e) e.@id = id)
            If control Is Nothing Then
                Console.WriteLine("No control {0} on the ribbon.", id)
            ElseIf Not Holds(control, "getEnabled") Then
                Console.WriteLine("{0} is disabled.", id)
            Else
                Callback(control.@onAction, New RibbonControl(id))
            End If
        Next
        Console.WriteLine("Document: {0}", application.Document.Text)
        For Each comment As Word.Comment In application.Selection.Comments
            Console.WriteLine("Comment on ""{0}"": {1}", comment.Scope.Text, comment.Range.Text)
        Next
        Return 0
    End Function

    ''' <summary>
    ''' A control is enabled, or shown, when its own getEnabled, or getVisible, callback (the
    ''' attribute given) and those of the menus holding it say so.
    ''' </summary>
    Private Function Holds(ByVal control As XElement, ByVal attribute As String) As Boolean
        Return control.AncestorsAndSelf().All(Function(e) e.Attribute(attribute) Is Nothing OrElse
                                                  CBool(Callback(e.Attribute(attribute).Value, New RibbonControl(e.@id))))
    End Function

    Private Function Callback(ByVal name As String, ByVal ParamArray args As Object()) As Object
        Return GetType(ConnectEsp39).GetMethod(name).Invoke(addIn, args)
    End Function
End Module
