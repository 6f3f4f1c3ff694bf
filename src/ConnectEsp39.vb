' A Microsoft Word add-in that puts a ribbon of canned Spanish feedback comments into a document,
' for grading written work. Word creates the class through COM and calls OnConnection, which first
' reads a numeric value from a text file to decide whether the buttons are enabled and then stores
' the Word application used by every command. Ribbon callbacks for the root menu are passed
' straight to a shared CustomComments.Comments helper. Each command handler attaches a Word
' comment to the current selection and types fixed or helper-supplied text. Any command that
' touches the document needs OnConnection to have completed, because only then is
' applicationObject set.
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports System.Reflection
Imports System.Drawing
Imports CustomComments
<GuidAttribute("6AAA3AA2-8C80-4fb5-BF2C-BA972C373DBF"), ProgIdAttribute("EspComments3.ConnectEsp39")> _
Partial Public Class ConnectEsp39
    Implements Extensibility.IDTExtensibility2
    Implements Microsoft.Office.Core.IRibbonExtensibility
    Implements CustomComments.IComments
    ''' <summary>
    ''' Assigned only in OnConnection; every command handler dereferences it, so none of them can
    ''' work before Word has connected the add-in.
    ''' </summary>
    Private applicationObject As Word.Application
    ''' <summary>
    ''' Holds the add-in instance that Word passes to OnConnection.
    ''' </summary>
    Private addInInstance As Object
    ''' <summary>
    ''' Starts as True, but ValidatebyFile overwrites it on every connection, so after OnConnection
    ''' its value depends only on the file read there.
    ''' </summary>
    Dim isEnabled As Boolean = True
    ''' <summary>
    ''' Together with ProductVersion this forms the validation file name, so changing either string
    ''' changes which file OnConnection reads, e.g. ProductName &amp; ProductVersion &amp; ".txt"
    ''' gives "GradeAssistenEspañol39TRIAL.txt".
    ''' </summary>
    Private ProductName As String = "GradeAssistenEspañol"
    Private ProductVersion As String = "39TRIAL"
    ''' <summary>
    ''' Shared helper that supplies root-menu visibility, content, labels and comment text; every
    ''' IComments member except InsertCustomComment simply forwards to it.
    ''' </summary>
    Dim Comments As CustomComments.Comments

    ''' <summary>
    ''' The helper is built here rather than in OnConnection, so it already exists for any callback
    ''' that reaches the object after construction.
    ''' </summary>
    Public Sub New()
        Comments = New CustomComments.Comments()
    End Sub
    ''' <summary>
    ''' IDTExtensibility2 requires all five lifecycle members; only OnConnection does any work, so
    ''' shutdown, add-in updates, startup completion and disconnection need no handling here.
    ''' </summary>
    Public Sub OnBeginShutdown(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnBeginShutdown
    End Sub
    Public Sub OnAddInsUpdate(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnAddInsUpdate
    End Sub
    Public Sub OnStartupComplete(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnStartupComplete
    End Sub
    Public Sub OnDisconnection(ByVal RemoveMode As Extensibility.ext_DisconnectMode, ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnDisconnection
    End Sub
    ''' <summary>
    ''' Validation runs before the application reference is stored; if reading the file throws, the
    ''' two assignments below are not reached and applicationObject stays Nothing for the command
    ''' handlers.
    ''' </summary>
    Public Sub OnConnection(ByVal application As Object, ByVal connectMode As Extensibility.ext_ConnectMode, ByVal addInInst As Object, ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnConnection
        ValidatebyFile()
        ' Word passes the application as Object; casting it once here gives the command handlers
        ' typed access to Selection.
        applicationObject = CType(application, Word.Application)
        addInInstance = addInInst
    End Sub


#Region "Ribbon Functionality"
    ''' <summary>
    ''' Hands the ribbon object to the helper, which keeps whatever it needs for later refreshes;
    ''' this class keeps no reference of its own.
    ''' </summary>
    Public Sub OnRibbonLoaded(ByVal ribbon As IRibbonUI) Implements IComments.OnRibbonLoaded
        Comments.OnRibbonLoaded(ribbon)
    End Sub
    ''' <summary>
    ''' These four root-menu callbacks add nothing to the helper's answers; change behaviour in
    ''' CustomComments.Comments, not here.
    ''' </summary>
    Public Function RootMenuGetVisible(ByVal control As IRibbonControl) As Boolean Implements CustomComments.IComments.RootMenuGetVisible
        Return Comments.RootMenuGetVisible(control)
    End Function
    Public Function RootMenuGetContent(ByVal control As IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetContent
        Return Comments.RootMenuGetContent(control)
    End Function
    Public Function RootMenuGetLabel(ByVal control As IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetLabel
        Return Comments.RootMenuGetLabel(control)
    End Function
    ''' <summary>
    ''' Also called by InsertCustomComment, so the text a control shows and the text it inserts come
    ''' from the same lookup.
    ''' </summary>
    Public Function RootMenuGetCommentText(ByVal control As IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetCommentText
        Return Comments.RootMenuGetCommentText(control)
    End Function
    ''' <summary>
    ''' Editing the custom comment list is handled by the helper alone; this class does not touch
    ''' the document for it.
    ''' </summary>
    Public Sub EditComments(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.EditComments
        Comments.EditComments(control)
    End Sub
    ''' <summary>
    ''' Unlike the fixed-text commands below, the comment text here comes from the helper, keyed by
    ''' the control that was clicked.
    ''' </summary>
    Public Sub InsertCustomComment(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.InsertCustomComment
        ' The comment is anchored to the current selection's range, and TypeText then writes at
        ' wherever the selection sits after the add, so the two calls must stay in this order.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(Comments.RootMenuGetCommentText(control))
    End Sub
    ''' <summary>
    ''' Reads the first line of a text file in the machine-wide CommonApplicationData folder as a
    ''' tick count and compares it with the current DateTime ticks to set isEnabled.
    ''' </summary>
    Public Sub ValidatebyFile()
        Dim path As String
        ' The folder is shared by all users on the machine, so one file governs every account; the
        ' file name is ProductName followed directly by ProductVersion with no separator.
        path = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\" & ProductName & ProductVersion & ".txt"
        ' The True argument lets StreamReader detect the encoding from a byte order mark, so a
        ' file saved as UTF-8 with BOM or as UTF-16 is read the same way.
        Dim reader As New System.IO.StreamReader(path, True)
        Dim ValidationLine As Long
        ' Only the first line is used; CLng converts its text to a Long, so the line must hold a
        ' number in a form CLng accepts, and anything after that line is ignored.
        ValidationLine = CLng(reader.ReadLine())
        reader.Close()
        ' The stored value is treated as a point in time measured in DateTime ticks
        ' (100-nanosecond units). If it is 500 and Now.Ticks is 600, then 500 - 600 = -100 < 0 and
        ' the buttons are disabled; if it is 700, the difference is 100 and they stay enabled.
        ' Equal values give 0, which also keeps them enabled.
        If (ValidationLine - Now.Ticks < 0) Then
            isEnabled = False
        Else
            isEnabled = True
        End If
    End Sub
    ''' <summary>
    ''' Matches the Office getEnabled callback shape (IRibbonControl in, Boolean out) and ignores
    ''' the control, so every control using it switches on or off together.
    ''' </summary>
    Public Function EnableButton(ByRef control As IRibbonControl) As Boolean
        Return isEnabled
    End Function
    ''' <summary>
    ''' Always returns the opposite of EnableButton: True only when validation has set isEnabled to
    ''' False, so a control using it is shown as enabled exactly when the others are not.
    ''' </summary>
    Public Function NotEnableButton(ByRef control As IRibbonControl) As Boolean
        If isEnabled Then
            Return False
        End If
        Return True
    End Function

#End Region
#Region "ControlProperties"

    ''' <summary>
    ''' Returns the same ribbon XML from the project resources whatever RibbonID Word asks for, so
    ''' the one layout is used in every context that requests a ribbon.
    ''' </summary>
    Public Function GetCustomUI(ByVal RibbonID As String) As String Implements IRibbonExtensibility.GetCustomUI
        Return My.Resources.Ribbon
    End Function
    ''' <summary>
    ''' Loads an embedded image by prefixing the name with "EspComments3."; for imageName "icon.png"
    ''' the stream looked up is "EspComments3.icon.png". The name must match the embedded resource
    ''' exactly, including the file extension.
    ''' </summary>
    Public Function LoadImage(ByVal imageName As String) As Bitmap
        Dim a As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        ' GetManifestResourceStream returns Nothing when no resource has that name, and
        ' constructing a Bitmap from it then fails.
        Dim s As System.IO.Stream = a.GetManifestResourceStream("EspComments3." & imageName)
        Return New Bitmap(s)
    End Function
#End Region
#Region "Control Commands"
    ''' <summary>
    ''' Every handler from here to the end of the class follows one pattern: add a Word comment on
    ''' the selection, then type one fixed Spanish sentence. The control argument is not read, so
    ''' the same text appears whichever button calls it.
    ''' </summary>
    Public Sub DoubleSpace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilice espacios doble para todas las líneas en la sección de la página de título.")
    End Sub
    ''' <summary>
    ''' The title-page handlers run from here to NiceTitlepage; the text inside each is the only
    ''' thing that differs, so changing wording means editing just the string literal.
    ''' </summary>
    Public Sub NameTitlepage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La sección/página de título debe incluir su nombre completo.")
    End Sub
    Public Sub ClassNameSection(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La página de título debe incluir el número y nombre de clase.")
    End Sub
    Public Sub TeachersName(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Incluya el nombre de su instructor y título (es decir, profesor, Dr., Sra.)")
    End Sub
    Public Sub TitleContent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("El título debe ser precisa y específica al contenido del documento.")
    End Sub
    Public Sub TitletooLong(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("El título es demasiado largo. Un buen título es normalmente no más de 15 palabras.")
    End Sub
    Public Sub TitleTooShort(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("El título es demasiado corto. El título no es suficientemente descriptivo del documento.")
    End Sub
    Public Sub KeyConcepts(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Los conceptos clave de su trabajo de investigación deberían ser incluidos en el título de su trabajo.")
    End Sub
    Public Sub TitleAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Títulos con abreviaturas y acrónimos pueden reducir la claridad del título.")
    End Sub
    Public Sub Subtitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Uso apropiado de los subtítulos puede preparar al lector para el contenido del documento. Un buen subtítulo funcionaría bien aquí.")
    End Sub
    Public Sub BoringTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("El título debe ser más convincente para animar a los lectores potenciales para ir más allá de la primera página.")
    End Sub
    ''' <summary>
    ''' CatchyTitle and NiceTitlepage type praise rather than a correction, but they attach a
    ''' comment to the selection in the same way.
    ''' </summary>
    Public Sub CatchyTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("¡Qué gran título! Describe el contenido de su trabajo de investigación de manera convincente.")
    End Sub
    Public Sub NiceTitlepage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("¡Bien hecho en la página de título!")
    End Sub
    ''' <summary>
    ''' The introduction group runs from here to GreatIntroduction. The misspelled method names
    ''' (IntorductionCompelling, IntrroductionTooLong, IntrroductionTooShort) are the names callers
    ''' must use, so renaming one breaks any ribbon reference to it.
    ''' </summary>
    Public Sub IntroductionContext(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La introducción debe colocar su trabajo de investigación en relación con otros trabajos anteriores.")
    End Sub
    Public Sub IntroductionImportance(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La introducción debe hacer un caso para la importancia de su trabajo de investigación.")
    End Sub
    Public Sub IntorductionCompelling(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La introducción debe ayudar a los lectores a comprender por qué deben leer su trabajo de investigación.")
    End Sub
    Public Sub IntroductionFramework(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La introducción debe proporcionar a los lectores un marco para entender el resto del trabajo de investigación.")
    End Sub
    Public Sub IntrroductionTooLong(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The text is typed as a single string, so a long message like this one ends up as one
        ' paragraph in the comment.
        applicationObject.Selection.TypeText("La introducción es demasiado larga. Centrarse en los puntos principales del documento. Esto ayudará a los lectores de la guía a través de su trabajo de investigación.")
    End Sub
    Public Sub IntrroductionTooShort(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La introducción es demasiado corta. Asegúrese de incluir los puntos principales de su trabajo de investigación en la introducción. Esto ayudará a los lectores guiarse a través de su trabajo de investigación.")
    End Sub
    Public Sub Opening(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("¡Apertura muy agradable para su introducción!")
    End Sub
    Public Sub GoodOrganization(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Buena organización.")
    End Sub
    Public Sub GreatIntroduction(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("¡Gran introducción!")
    End Sub
    ''' <summary>
    ''' The thesis group runs from here to OperationallyDefineTerms; each handler writes one
    ''' sentence about stating or placing the thesis.
    ''' </summary>
    Public Sub ThesisPurpose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La tesis debe articular claramente el propósito de su trabajo (por ejemplo, persuadir, evaluar, describir, explicar, etc..).")
    End Sub
    Public Sub Rationale(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cada tesis deberían tener una justificación desarrollada claramente en la literatura.")
    End Sub
    ''' <summary>
    ''' Location comments on where the thesis statement sits in the paper; it has nothing to do with
    ''' file paths or document positions in code.
    ''' </summary>
    Public Sub Location(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La declaración de tesis debe estar ubicada muy temprano en su trabajo de investigación.")
    End Sub
    Public Sub ThesisMissing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La tesis o la declaración de la tesis falta.")
    End Sub
    Public Sub Unclear(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La tesis debe ser más clara y más concisa.")
    End Sub
    Public Sub ThesisSingleSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La tesis debe ser declarada claramente en una sola frase.")
    End Sub
    Public Sub OperationallyDefineTerms(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Si una declaración de tesis contiene palabras o conceptos que se considerarían definiciones operacionales, estas definiciones deban ser explicadas también.")
    End Sub
    ''' <summary>
    ''' The organization and style handlers run from here to TwoSubjects and deal with section
    ''' order, headings, visual formatting and wording.
    ''' </summary>
    Public Sub OrganizationLogically(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Ordenar las secciones de su trabajo de investigación lógicamente para ayudar a un lector a entender el flujo del texto.")
    End Sub
    Public Sub IntroductoryParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta sección necesita un párrafo introductorio para guiar al lector. Introduzca los términos claves de esta sección para el lector.")
    End Sub
    Public Sub ClearHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use lenguaje claro, conciso y convincente para los nombres de los encabezados de sección.")
    End Sub
    Public Sub VisualConsistency(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Poner las secciones de su trabajo de investigación en orden visualmente utilizando fuentes coherente, tamaños de fuente y formato de fuente (por ejemplo, negrita) para ayudar a los lectores a notar fácilmente las diferencias entre los encabezados de sección, subsección, etc..")
    End Sub
    Public Sub LessisMore(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Menos es más. Lenguaje florido o excesivo puede oscurecer los argumentos del autor o ayudar a un lector a perder interés.")
    End Sub
    Public Sub TwoSubjects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Se trata de dos temas diferentes. Dividirlo en secciones o trabajo distintas, cada uno con un enfoque más claro.")
    End Sub
    ''' <summary>
    ''' The conclusion handlers run from here to WeakConclusion; RestateThesis and
    ''' PointOutSignificance describe a sequence, first restating the thesis and then framing its
    ''' importance.
    ''' </summary>
    Public Sub RestateThesis(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Comience su conclusión por reafirmar más detalladamente el reclamo central o tesis de su trabajo de investigación.")
    End Sub
    Public Sub PointOutSignificance(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The literal ends with a trailing space, and TypeText writes it unchanged, so that space
        ' appears at the end of the inserted comment.
        applicationObject.Selection.TypeText("Después de reafirmar el reclamo central o tesis de su trabajo de investigación, enmarque la importancia de su trabajo de investigación para sus lectores; Resalte que el tema es tradicionalmente importante, nuevos contextos en los que el tema es o puede ser importantes, o nuevas aplicaciones para las ideas, planteamientos o hallazgos en su trabajo. ")
    End Sub
    Public Sub FurtherResearch(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Un solo trabajo de investigación rara vez es la palabra definitiva sobre cualquier tema en particular. Identifique y sugeriera a los lectores a futuras vías de exploración o investigación que complementan o extenden las ideas o la investigación en su trabajo de investigación.")
    End Sub
    Public Sub UnsupportedConclusion(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La conclusión no es suficientemente apoyada por lo que está escrito en el trabajo.")
    End Sub
    Public Sub WeakConclusion(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La conclusión es demasiado débil. Revise los puntos principales del documento y revise las conclusiones para ser relevante, centrado y apoyados por el resto del trabajo de investigación.")
    End Sub
    ''' <summary>
    ''' Appendix advises on supplementary material and, like the others, types its text into a
    ''' comment anchored to the current selection.
    ''' </summary>
    Public Sub Appendix(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Incluya materiales suplementarios en los apéndices. Apéndices podrían incluir información breve que se imprime fácilmente, una discusión de cualquier herramientas complicadas utilizadas y listas de artículos que no fueron mencionadas anteriormente pero tener datos de origen para el trabajo de investigación.")
    End Sub
    ''' <summary>
    ''' The three capitalization handlers (Capitalize, DoNotCapitalize, AllCaps) only leave a
    ''' comment; they never change the case of the selected text itself.
    ''' </summary>
    Public Sub Capitalize(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Escriba esta palabra en mayúscula.")
    End Sub
    Public Sub DoNotCapitalize(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("No utilice mayúsculas en esta instancia.")
    End Sub
    ''' <summary>
    ''' AllCaps asks for the selected letters to be written in capitals; the selection is left as it
    ''' is, with the comment attached to its range.
    ''' </summary>
    Public Sub AllCaps(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Escriba todas estas letras en mayúscula.")
    End Sub
#End Region
End Class
