' Attaches fixed Spanish-language feedback to a Word document. Each public Sub takes the
' IRibbonControl argument that ribbon onAction callbacks receive, adds a comment anchored to the
' current selection, and types one fixed sentence into it. The messages cover capitalization,
' alignment, font style and size, praise, requests to expand or delete, and punctuation or symbol
' corrections. Every handler makes the same two calls in the same order: it creates the comment
' first and then types the text. The only shared state is the applicationObject field, whose
' current Selection each handler reads when it runs.
Imports System
Imports Extensibility
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports CustomComments
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office

Partial Public Class ConnectEsp39
    Implements Extensibility.IDTExtensibility2
    Implements Microsoft.Office.Core.IRibbonExtensibility
    Implements CustomComments.IComments


#Region "Spanish"

    ''' <summary>
    ''' Asks for lowercase letters. Selection.Range is read when the button is clicked, so the
    ''' comment is anchored to whatever the user has highlighted at that moment. The method keeps no
    ''' reference to the comment it creates.
    ''' </summary>
    Public Sub LowerCase(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Adding the comment through Selection.Comments moves Word's selection into the body of
        ' the new comment. The next TypeText therefore writes into the comment and not into the
        ' document.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' If the Add call above were removed or moved after this line, TypeText would act on the
        ' document selection itself. With Word's replace-selection option on, it would overwrite
        ' the highlighted text with this message.
        applicationObject.Selection.TypeText("Utilice letras minúsculas.")

    End Sub

    Public Sub SentenceCase(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Follows the same Add-then-type order as every handler in this region. Swapping these two
        ' calls would put the message into the document body instead of the comment.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' The parenthetical spells out the rule for the reader: capitalize the first word and
        ' proper nouns only.
        applicationObject.Selection.TypeText("Utilice mayúscula de oración para esta frase (es decir, escriba la primera palabra y los nombres propios con mayúscula).")

    End Sub

    Public Sub TitleCase(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' The title-case message differs from the sentence-case one by asking for every major word
        ' to be capitalized, not just the first word and names.
        applicationObject.Selection.TypeText("Utilice mayúsculas de título para esta frase (es decir,  escriba la primera palabra y todas las grandes palabras en esta frase con mayúsculas).")

    End Sub

    ''' <summary>
    ''' This handler and the next are written without blank lines but make the same two calls in the
    ''' same order.
    ''' </summary>
    Public Sub ProperNounsTradeNames1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Uso de mayúsculas es requerido para grandes palabras en los nombres propios y nombres comerciales.")
    End Sub

    Public Sub TitlesandHeadings1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Uso de mayúsculas es requerido en grandes palabras de los títulos y encabezados.")
    End Sub

    ''' <summary>
    ''' None of the four alignment handlers (left, center, right, justify) changes the paragraph
    ''' alignment itself; each only asks for the change in a comment.
    ''' </summary>
    Public Sub LeftAlign(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Asegúrese de que el texto está alineado a la izquierda.")

    End Sub

    Public Sub Center(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' The text is fixed, so every use of this button produces identical wording; to vary it,
        ' edit this literal.
        applicationObject.Selection.TypeText("Deba centrarse este texto.")

    End Sub

    Public Sub RightAlign(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Deba alinear a la derecha este texto.")

    End Sub

    Public Sub Justify(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Aplique una justificación completa a este texto.")

    End Sub

    ''' <summary>
    ''' Requests removal of all formatting; as with every handler here, the document's actual
    ''' formatting is left untouched.
    ''' </summary>
    Public Sub ClearFormatting1(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Por favor quite todo el formato (fuente con caras diferentes, tamaños, negritas, etc.) de este texto.")

    End Sub


    ''' <summary>
    ''' The bold, italic and underline handlers type short imperatives with no explanation of why
    ''' the change is wanted.
    ''' </summary>
    Public Sub Bold1(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Ponga en negrita.")

    End Sub

    Public Sub Italicize(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Ponga en cursiva.")

    End Sub

    Public Sub Underline1(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Ponga subrayada")

    End Sub

    'FONT SIZE
    Public Sub FontSizeBigger(ByVal control As IRibbonControl)


        ' The font-size handlers declare the parameter with the imported short name
        ' IRibbonControl, which resolves to the same Microsoft.Office.Core type as the fully
        ' qualified form used elsewhere. Both signature styles therefore match the ribbon callback
        ' shape.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Aumente el tamaño de esta selección para diferenciarlo del texto circundante.")


    End Sub

    Public Sub FontSizeSmaller(ByVal control As IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' The same wording as the previous handler except for the verb, so a change to one message
        ' usually needs a matching change to the other.
        applicationObject.Selection.TypeText("Reduzca el tamaño de esta selección para diferenciarlo del texto circundante.")

    End Sub

    Public Sub FontFaceComplicated(ByVal control As IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' Names Times New Roman as the suggested replacement. Recommending a different font means
        ' editing only this string.
        applicationObject.Selection.TypeText("Esta fuente es demasiado complicado o florada para su uso en un documento académico. Por favor, seleccione una fuente más adecuada, como Times New Roman.")

    End Sub

    Public Sub FontFaceReRead(ByVal control As IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' Sends the writer back to the assignment instructions instead of naming a font, so it
        ' suits cases where the required font varies by assignment.
        applicationObject.Selection.TypeText("Su fuente parece ser incorrecto. Por favor vuelva a leer las instrucciones de asignación para corregir este error.")

    End Sub

    ''' <summary>
    ''' The praise handlers start here. Each adds a short positive note anchored to the selection,
    ''' and none of them alters the selected text.
    ''' </summary>
    Public Sub Nice(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Bien.")


    End Sub

    Public Sub Good(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Buena.")


    End Sub

    Public Sub Excellent(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' Spanish exclamations open with an inverted mark, so any edit to this string should keep
        ' the opening and closing marks paired.
        applicationObject.Selection.TypeText("¡Excelente!")


    End Sub

    Public Sub GreatPoint(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("¡Gran punto!")


    End Sub

    Public Sub Ilike(ByVal control As Microsoft.Office.Core.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' Uses the same Add-then-type pattern; only the literal differs.
        applicationObject.Selection.TypeText("¡Me gusta mucho esto!")

    End Sub

    Public Sub GoodRationale(ByVal control As IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' Like the other praise messages, this is typed exactly as written, with no spelling or
        ' grammar processing applied.
        applicationObject.Selection.TypeText("Buena pensamiento.")

    End Sub

    Public Sub NiceSentence(ByVal control As IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Frase bonita.")

    End Sub

    Public Sub ReallyGoodWord(ByVal control As IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("¡Buena elección de  palabras!")

    End Sub


    ''' <summary>
    ''' Asks the writer to expand on the selected passage. It is placed between the praise and the
    ''' editing handlers, but its behaviour is identical.
    ''' </summary>
    Public Sub Elaborate(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Elabore sobre esto un poco más.")


    End Sub

    Public Sub EditDelete(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' Only comments on the selection; nothing is deleted from the document.
        applicationObject.Selection.TypeText("Elimine.")

    End Sub

    Public Sub EditAddSpace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' The two spacing handlers point at a location rather than a passage. A collapsed
        ' selection is passed to Comments.Add just like a highlighted range.
        applicationObject.Selection.TypeText("Agregue un espacio aquí.")
    End Sub

    Public Sub EditRemoveextraspace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Hay un espacio innecesario aquí; deba eliminarlo.")
    End Sub

    Public Sub EditPeriod(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' The punctuation handlers start here. Each names the mark in words, and several also show
        ' the symbol after the sentence.
        applicationObject.Selection.TypeText("Utilice un periodo aquí.")
    End Sub

    Public Sub EditComma(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice una coma aquí.")
    End Sub

    Public Sub EditQuestionMark(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice aquí un signo de interrogación.")
    End Sub

    Public Sub EditExclmationMark(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice una marca de exclamación aquí.")
    End Sub

    Public Sub EditColon(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' The symbol is typed in parentheses after the sentence, for example "(:)", so the reader
        ' sees the exact mark being asked for.
        applicationObject.Selection.TypeText("Utilice dos puntos aquí. (:)")
    End Sub

    Public Sub EditSemicolon(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice un punto y coma aquí. (;)")
    End Sub

    Public Sub EditSingleQuote(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' A single quote inside a VB double-quoted literal needs no escaping, so it is typed as
        ' written.
        applicationObject.Selection.TypeText("Utilice una comilla simple aquí. (')")
    End Sub

    Public Sub EditDoubleQuotation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' Inside a VB string literal, two consecutive double quotes stand for one. The typed text
        ' therefore ends with an opening parenthesis, one double-quote character, and a closing
        ' parenthesis.
        applicationObject.Selection.TypeText("Utilice comillas dobles aquí. ("")")
    End Sub

    Public Sub EditApostrophe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice aquí un apóstrofe.")
    End Sub

    Public Sub EditParentheses(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' The empty pair "()" shows both halves of the mark; the bracket and brace handlers that
        ' follow do the same with "[]" and "{}".
        applicationObject.Selection.TypeText("Use paréntesis aquí. ()")
    End Sub

    Public Sub EditBrackets(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice corchetes aquí. []")
    End Sub

    Public Sub EditBraces(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice llaves aquí. {}")
    End Sub

    Public Sub EditHyphen(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice un guión aquí.")
    End Sub

    Public Sub EditEnDash(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' The hyphen and en dash messages are told apart only by wording, since neither includes
        ' the character itself.
        applicationObject.Selection.TypeText("Utilice un guión corto aquí.")
    End Sub

    ''' <summary>
    ''' Because ConnectEsp39 is a partial class, these Sub names share one scope with every other
    ''' part of the class. A new handler needs a name that is not declared anywhere else in it.
    ''' </summary>
    Public Sub EditAmpersand2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice un ampersand aquí.")
    End Sub

    Public Sub EditPercent2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice el símbolo de porcentaje aquí.")
    End Sub

    Public Sub EditSlash2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' Like the other symbol requests, this shows no sample character; the reader relies on the
        ' wording alone.
        applicationObject.Selection.TypeText("Use una barra de aquí.")
    End Sub

    Public Sub EditBackslash2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice una barra invertida aquí.")
    End Sub

    Public Sub EditAtSymbol2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice el arroba aquí.")
    End Sub

    Public Sub EditDollarSign2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice aquí un signo de dólar.")
    End Sub

    Public Sub EditAsterisk2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Utilice un asterisco aquí.")
    End Sub

    Public Sub EditPound2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' Typed verbatim into the comment, like every other literal in this region.
        applicationObject.Selection.TypeText("Utilice el signo de libra aquí.")
    End Sub

    Public Sub EditAngleBracket2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        applicationObject.Selection.TypeText("Use abrazaderas en ángulo aquí.")
    End Sub

    Public Sub EditCaret2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' The last symbol handler; its structure matches the others exactly.
        applicationObject.Selection.TypeText("Utilice aquí un símbolo de intercalación.")
    End Sub


    ''' <summary>
    ''' Asks for this line to be indented. Like the alignment handlers, it leaves the paragraph's
    ''' indentation unchanged.
    ''' </summary>
    Public Sub LineIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)

        ' Typing this text in Word also moves the insertion point to its end inside the comment,
        ' and no later call moves it back to the document.
        applicationObject.Selection.TypeText("Aplique sangría a esta línea.")

    End Sub


#End Region

End Class
