
''' <summary>
''' Cross-checks the ribbon markup against the add-in class by reflection. Every callback attribute
''' must name a method with the parameter and return types Word expects for that attribute. Every
''' public method shaped like a callback must be named in the markup, so an orphaned handler fails.
''' The second test loads each image the markup names.
''' </summary>
Public Class RibbonTests
    Inherits AddInTest

    ' The parameter and return types Word's callbacks have, by attribute.
    Private Shared ReadOnly Signatures As New Dictionary(Of String, Type()) From {
        {"onAction", {GetType(IRibbonControl), GetType(Void)}}, {"getEnabled", {GetType(IRibbonControl), GetType(Boolean)}},
        {"getVisible", {GetType(IRibbonControl), GetType(Boolean)}}, {"getLabel", {GetType(IRibbonControl), GetType(String)}},
        {"getContent", {GetType(IRibbonControl), GetType(String)}}, {"getSupertip", {GetType(IRibbonControl), GetType(String)}},
        {"onLoad", {GetType(IRibbonUI), GetType(Void)}}, {"loadImage", {GetType(String), GetType(Bitmap)}}}

    <Fact>
    Public Sub EveryCallbackResolvesAndEveryHandlerHasAControl()
        Dim addIn As ConnectEsp39 = Connect(New Word.Application(""))
        ' Saving one comment gives the dynamic menu an item, so that item's callback attributes
        ' are checked along with the static markup.
        EditComments(addIn, Sub(editor)
                                Enter(editor, "Uno", "Texto uno", "AddButton")
                                Click(editor, "OkButton")
                            End Sub)
        Dim content As XElement = XElement.Parse(addIn.RootMenuGetContent(New RibbonControl("RootMenu")))
        ' Attributes are matched by local name only, and any whose name is not a key in Signatures
        ' is ignored.
        Dim callbacks = Markup(addIn).DescendantsAndSelf().Concat(content.DescendantsAndSelf()).Attributes().
            Where(Function(a) Signatures.ContainsKey(a.Name.LocalName)).ToList()
        For Each attribute In callbacks
            ' A name with no public method gives Nothing here, and the next line then throws,
            ' failing the test.
            Dim method As MethodInfo = GetType(ConnectEsp39).GetMethod(attribute.Value)
            ' Single also fails when the method takes more than one parameter.
            Assert.Equal(Signatures(attribute.Name.LocalName)(0), ParameterType(method.GetParameters().Single()))
            Assert.Equal(Signatures(attribute.Name.LocalName)(1), method.ReturnType)
        Next
        Dim named = callbacks.Select(Function(a) a.Value).ToList()
        For Each method In GetType(ConnectEsp39).GetMethods()
            Dim parameters = method.GetParameters()
            ' A method with one IRibbonControl or IRibbonUI parameter, ByRef included, counts as a
            ' callback and must appear in the markup.
            If parameters.Length = 1 AndAlso {GetType(IRibbonControl), GetType(IRibbonUI)}.Contains(ParameterType(parameters(0))) Then
                Assert.Contains(method.Name, named)
            End If
        Next
    End Sub

    ' EnableButton takes its control ByRef.
    Private Shared Function ParameterType(ByVal parameter As ParameterInfo) As Type
        ' A ByRef parameter reports its type as T&, so GetElementType unwraps it to T to match the
        ' Signatures entries.
        Return If(parameter.ParameterType.IsByRef, parameter.ParameterType.GetElementType(), parameter.ParameterType)
    End Function

    <Fact>
    Public Sub EveryImageLoads()
        Dim addIn As ConnectEsp39 = Connect(New Word.Application(""))
        Dim images = Markup(addIn).Descendants().Attributes("image").ToList()
        Assert.NotEmpty(images)
        For Each image In images
            ' Each image name must produce a Bitmap; one not found fails the test.
            Assert.IsType(Of Bitmap)(addIn.LoadImage(image.Value))
        Next
    End Sub
End Class
