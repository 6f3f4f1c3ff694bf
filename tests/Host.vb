' The trial file and the custom comments folder are shared by the whole machine, so the tests run
' one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays Word's part, as the tests need it. Each test gets its own application data folder, so
''' nobody's custom comments are touched.
''' </summary>
Public MustInherit Class AddInTest
    Implements IDisposable

    ' The file ValidatebyFile reads.
    Protected Shared ReadOnly TrialFile As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\GradeAssistenEspañol39TRIAL.txt"
    Private ReadOnly configFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", configFolder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(configFolder) Then Directory.Delete(configFolder, True)
    End Sub

    ''' <summary>
    ''' Loads a new add-in into application as Word does, with a trial file that ends ticks from
    ''' now, and hands it the ribbon.
    ''' </summary>
    Protected Shared Function Connect(ByVal application As Word.Application, Optional ByVal ticks As Long = TimeSpan.TicksPerDay, Optional ByVal ribbon As IRibbonUI = Nothing) As ConnectEsp39
        File.WriteAllText(TrialFile, (Now.Ticks + ticks).ToString())
        Try
            Dim addIn As New ConnectEsp39()
            addIn.OnConnection(application, ext_ConnectMode.ext_cm_Startup, Nothing, Nothing)
            addIn.OnRibbonLoaded(If(ribbon, New RibbonUI()))
            Return addIn
        Finally
            File.Delete(TrialFile)
        End Try
    End Function

    ''' <summary>A document holding text, with the characters from start up to end selected.</summary>
    Protected Shared Function Document(ByVal text As String, ByVal start As Integer, ByVal [end] As Integer) As Word.Application
        Dim application As New Word.Application(text)
        application.Selection.SetRange(start, [end])
        Return application
    End Function

    ''' <summary>
    ''' Clicks EditComments, and once the editor is open lets edit fill it in and close it.
    ''' </summary>
    Protected Shared Sub EditComments(ByVal addIn As ConnectEsp39, ByVal edit As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   edit(Application.OpenForms(Application.OpenForms.Count - 1))
                               End Sub
        timer.Start()
        addIn.EditComments(New RibbonControl("EditComments"))
    End Sub

    Protected Shared Sub Click(ByVal editor As Form, ByVal button As String)
        CType(editor.Controls.Find(button, True)(0), Button).PerformClick()
    End Sub

    ''' <summary>Types a custom comment into the editor's boxes and clicks button.</summary>
    Protected Shared Sub Enter(ByVal editor As Form, ByVal title As String, ByVal text As String, ByVal button As String)
        editor.Controls.Find("TitleBox", True)(0).Text = title
        editor.Controls.Find("BodyBox", True)(0).Text = text
        Click(editor, button)
    End Sub

    Protected Shared Sub SelectComment(ByVal editor As Form, ByVal index As Integer)
        CType(editor.Controls.Find("CommentList", True)(0), ListBox).SelectedIndex = index
    End Sub

    ''' <summary>Calls the add-in's callback name for the control id, as Word does.</summary>
    Protected Shared Function Callback(ByVal addIn As ConnectEsp39, ByVal name As String, ByVal id As String) As Object
        Return GetType(ConnectEsp39).GetMethod(name).Invoke(addIn, {New RibbonControl(id)})
    End Function

    Protected Shared Function Markup(ByVal addIn As ConnectEsp39) As XElement
        Return XElement.Parse(addIn.GetCustomUI("Microsoft.Word.Document"))
    End Function
End Class
