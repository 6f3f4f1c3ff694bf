' Ribbon button callbacks for a Word add-in, split across a partial class whose other parts hold
' the application reference. Each remark handler types one fixed Spanish-language closing remark
' at the current Word selection. Each share, feedback and help handler passes a fixed web address
' to the operating-system shell. The handlers keep no state, read nothing from the ribbon control,
' and can be called in any order.
#Region "Namespaces"
Imports System
Imports System.Resources
Imports System.Diagnostics
Imports Extensibility
Imports Microsoft.Office.Core
Imports Word = Microsoft.Office.Interop.Word
Imports Microsoft.Win32

Imports CustomComments
#End Region

Partial Public Class ConnectEsp39

    ''' <summary>
    ''' The remark handlers all follow one pattern: a single Selection.TypeText call on the Word
    ''' application stored in the shared applicationObject field. The IRibbonControl parameter is
    ''' unused, but the ribbon's onAction callback signature requires it, so it must stay even
    ''' though nothing reads it.
    ''' </summary>
    Public Sub TooMuchDetail(ByVal control As IRibbonControl)

        ' TypeText inserts the text at the insertion point. When Word's replace-selection option
        ' is on and text is highlighted, it replaces that text instead, so a grader should place
        ' the cursor before clicking. The string is typed as written, so any wording fix happens
        ' here.
        Me.applicationObject.Selection.TypeText("Un trabajo debe ser capaz de transmitir eficazmente información e ideas sin excesiva elaboración. Un buen trabajo de investigación es conciso y no pierde el lectorpor repetir detalles en todas las secciones del documento o acercandose de demasiados temas al mismo tiempo o en un trabajo de investigación. Recuerde en los trabajos de investigaciónes del futuro que una explicación concisa y eficaz siempre es un buen predeterminado para la escritura de trabajo de investigación.")

    End Sub
    Public Sub TooLittleInformation(ByVal control As IRibbonControl)

        Me.applicationObject.Selection.TypeText("Un trabajo debe poder transmitir eficazmente información e ideas comunicándose cómo cada parte del trabajo está conectado con el tema central. Un trabajo de investigación no debe hacer saltos enormes en conclusiones o pensamiento. Como regla general, no sólo implican que los diferentes temas, temas o argumentos estén conectados; asuma que el lector no está tan bien informado sobre el tema presentado y tome esfuerzos grandes para explicar las conexiones eficazmente.")

    End Sub
    ''' <summary>
    ''' This remark and the others have no leading or trailing line break. They run on directly from
    ''' whatever text already sits at the cursor.
    ''' </summary>
    Public Sub SubstantialPlagiarism(ByVal control As IRibbonControl)

        Me.applicationObject.Selection.TypeText("El manuscrito contiene una cantidad sustancial de plagio. Las fuentes no se acreditan o cuotaciones textual no se citan.")

    End Sub
    Public Sub LackingEvidence(ByVal control As IRibbonControl)

        Me.applicationObject.Selection.TypeText("Hay una falta de pruebas y investigación para apoyar sus conclusiones a lo largo del trabajo de investigación. Asegúrese de aprovechar recursos como préstamo interbibliotecario y el portal de investigación de la universidad al escribir su trabajo de investigación para que haya abpoyo sustancial para sus conclusiones.")

    End Sub
    Public Sub GoodOrganizationandTransitions(ByVal control As IRibbonControl)

        ' Unlike the other remarks, this string ends with a space. Text typed right after it
        ' therefore starts separated rather than running into the final period.
        Me.applicationObject.Selection.TypeText("Este trabajo de investigación está muy bien escrito. El documento muestra buena organización y gran claridad a lo largo del manuscrito. Su uso de palabras de transición, gramática clara y elección de palabra ayudó a contribuir al flujo del trabajo de investigación e hizo fácil comprender cómo se relacionan las frases. ")

    End Sub
    Public Sub Greatformatting(ByVal control As IRibbonControl)

        Me.applicationObject.Selection.TypeText("Ha utilizado con éxito las reglas de estilo y formato para hacer este trabajo de investigación claro y fácil de leer. ¡Buen trabajo!")

    End Sub
    Public Sub InterestingTopic(ByVal control As IRibbonControl)

        Me.applicationObject.Selection.TypeText("Gran tema de trabajo de investigación: es agradable de leer porque era intelectualmente estimulante e interesante.")

    End Sub
    Public Sub OutstandingPaper(ByVal control As IRibbonControl)

        Me.applicationObject.Selection.TypeText("Es un trabajo de investigación destacado. ¡Muy bien hecho!")

    End Sub
    Public Sub GreatImprovement(ByVal control As IRibbonControl)

        Me.applicationObject.Selection.TypeText("Este documento muestra gran mejora sobre sus asignaciones anteriores - ¡Mantenga el buen trabajo!")

    End Sub

    ''' <summary>
    ''' The share and help handlers hand a fixed address to Process.Start. With shell execution, the
    ''' system opens it in the default browser. Nothing is returned or checked, so a missing browser
    ''' surfaces as an exception from Process.Start inside the callback.
    ''' </summary>
    Public Sub shareemail(ByVal control As IRibbonControl)
        System.Diagnostics.Process.Start("http://www.vendor.example/gradeassist/share/")
    End Sub
    Public Sub sharetwitter(ByVal control As IRibbonControl)
        ' The query string is already percent-encoded (%20 for spaces). Any edit to the message
        ' must keep that encoding, because the string is passed to the shell unchanged.
        System.Diagnostics.Process.Start("http://twitter.com/home?status=@GradeAssist%20helps%20me%20grade%20faster%20and%20it%20improves%20my%20students'%20writing!%20Download%20the%20free%20trial%20at%20http://www.vendor.example/gradeassist/")
    End Sub
    Public Sub sharefacebook(ByVal control As IRibbonControl)
        System.Diagnostics.Process.Start("http://www.facebook.com/share.php?u=http://www.vendor.example/gradeassist/")
    End Sub
    Public Sub sharelinkedin(ByVal control As IRibbonControl)
        ' Title, summary and url are separate query parameters of one address. Changing the
        ' promoted address means editing both the summary text and the url parameter.
        System.Diagnostics.Process.Start("http://www.linkedin.com/shareArticle?mini=true&&title=GradeAssist:%20Grade%20papers%20faster%20and%20improve%20students'%20writing!&summary=GradeAssist%20helps%20me%20grade%20faster%20and%20it%20improves%20my%20students'%20writing!%20Download%20the%20free%20trial%20at%20http://www.vendor.example/gradeassist/&url=http://www.vendor.example/gradeassist/")
    End Sub
    Public Sub sharetumblr(ByVal control As IRibbonControl)
        System.Diagnostics.Process.Start("http://www.tumblr.com/share/link?url=www.vendor.example/gradeassist/&name=GradeAssist:%20Grade%20papers%20faster%20and%20improve%20students'%20writing!&description=GradeAssist%20helps%20me%20grade%20faster%20and%20it%20improves%20my%20students'%20writing!%20Download%20the%20free%20trial%20at%20http://www.vendor.example/gradeassist/")
    End Sub
    Public Sub sharedelicious(ByVal control As IRibbonControl)
        System.Diagnostics.Process.Start("http://del.icio.us/post?url=http://www.vendor.example/gradeassist/")
    End Sub
    Public Sub sharestumbleupon(ByVal control As IRibbonControl)
        System.Diagnostics.Process.Start("http://www.stumbleupon.com/submit?url=http://www.vendor.example/gradeassist/")
    End Sub

    ''' <summary>
    ''' The support handlers differ only in the page they open. Each URL points to a page under the
    ''' same support site.
    ''' </summary>
    Public Sub suggestcomment(ByVal control As IRibbonControl)
        System.Diagnostics.Process.Start("http://www.vendor.example/gradeassist/support/feedback.html")
    End Sub
    Public Sub helpFAQ(ByVal control As IRibbonControl)
        System.Diagnostics.Process.Start("http://www.vendor.example/gradeassist/support/faq.html")
    End Sub
    Public Sub helpmybuttons(ByVal control As IRibbonControl)
        ' The #buttons fragment makes the browser scroll to that section of the FAQ page that
        ' helpFAQ opens at the top.
        System.Diagnostics.Process.Start("http://www.vendor.example/gradeassist/support/faq.html#buttons")
    End Sub
    Public Sub helpotherproducts(ByVal control As IRibbonControl)
        System.Diagnostics.Process.Start("http://www.vendor.example/gradeassist/products/index.html")
    End Sub
    Public Sub helpcontactus(ByVal control As IRibbonControl)
        ' This is the last callback in this part of the class, and like the others it opens the
        ' address without confirmation.
        System.Diagnostics.Process.Start("http://www.vendor.example/gradeassist/contact/index.html")
    End Sub

End Class
