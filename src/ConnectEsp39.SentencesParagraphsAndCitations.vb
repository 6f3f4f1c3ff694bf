' Each callback here attaches a new comment to whatever is currently selected in the host document
' and fills it with a fixed Spanish review note about word choice, sentence structure, paragraph
' organisation or citation practice. Every method takes the same two steps: Selection.Comments.Add
' anchors a comment on Selection.Range, then Selection.TypeText writes the note into it. The only
' state touched is applicationObject, which must refer to a running application with an active
' selection before any callback fires; if it is Nothing, every call throws NullReferenceException.
' The IRibbonControl argument is never read, so the note that appears depends only on which
' callback the ribbon invokes.
Imports Microsoft.Office.Core
Imports Extensibility
Imports System.Resources
Imports CustomComments

Partial Public Class ConnectEsp39
    Implements Extensibility.IDTExtensibility2
    Implements IRibbonExtensibility
    Implements IComments


#Region "IComments Members"
    ''' <summary>
    ''' Marks the selected word as needing the singular form. Like every method here, it is bound
    ''' through its Implements clause, so the IComments member it names must keep matching the
    ''' interface, whatever the method itself is called.
    ''' </summary>
    Public Sub Singular(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Singular
        ' The comment must be added first. Adding it moves the selection into the new comment, so
        ' the TypeText on the next line writes there and does not overwrite the selected document
        ' text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Nothing checks for an existing note. Pressing the same button twice on one range gives
        ' two separate comments with identical text.
        applicationObject.Selection.TypeText("La palabra debe ser singular.")
    End Sub

    ''' <summary>
    ''' Counterpart of Singular, asking for the plural form. It keeps the same add-then-type order;
    ''' swapping the two lines would type the note into the document body instead of the comment.
    ''' </summary>
    Public Sub Plural(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Plural
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La palabra debe ser plural.")
    End Sub

    ''' <summary>
    ''' Flags a subject and verb that disagree in number. The anchor is exactly the range selected
    ''' when the button is pressed, so it covers both words only if the user selected both.
    ''' </summary>
    Public Sub SubjectVerbAgreement(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SubjectVerbAgreement
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Las formas singulares y plurales del sujeto y el verbo deben estar de acuerdo.")
    End Sub

    ''' <summary>
    ''' Says the selected text should be written as one word. The whole selected range, however
    ''' long, becomes the comment anchor, not just a single word.
    ''' </summary>
    Public Sub EditOneWord(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.EditOneWord
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esto debería ser una palabra.")
    End Sub

    ''' <summary>
    ''' Opposite of EditOneWord: says the selected text should be split into two words.
    ''' </summary>
    Public Sub EditTwoWords(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.EditTwoWords
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esto debería ser dos palabras.")
    End Sub

    ''' <summary>
    ''' Says the word does not fit the sentence's context. The message is fixed and suggests no
    ''' replacement word.
    ''' </summary>
    Public Sub WrongWord(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.WrongWord
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Basado en el contexto de la frase, esta no es la palabra correcta.")
    End Sub

    ''' <summary>
    ''' Asks for a clearer or more effective word. Only a comment is added; the selected text itself
    ''' is left unchanged.
    ''' </summary>
    Public Sub BetterWord(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.BetterWord
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Elija una palabra mejor para mayor claridad o efectivamente transmitir este punto.")
    End Sub

    ''' <summary>
    ''' Recommends familiar vocabulary for readability. The note is one literal string, so changing
    ''' its wording means editing this line alone.
    ''' </summary>
    Public Sub FamiliarWord(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.FamiliarWord
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Usar palabras con las que estás familiarizado fortalecerá su escritura y facilitar a su lector a entender.")
    End Sub

    ''' <summary>
    ''' Marks an awkward passage to be rewritten so it reads better.
    ''' </summary>
    Public Sub Reword(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Reword
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Este pasaje es un poco incómodo. Vuelva a escribir para que quede mejor.")
    End Sub

    ''' <summary>
    ''' Marks a choppy passage to be rewritten for flow. It differs from Reword only in the text
    ''' typed; both use the same two calls.
    ''' </summary>
    Public Sub Flow(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Flow
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Este pasaje es entrecortada. Reescriba para mejorar el flujo para mayor claridad.")
    End Sub

    ''' <summary>
    ''' Suggests merging the selected sentences and rewriting them. Selecting all of the sentences
    ''' involved puts them under one comment anchor.
    ''' </summary>
    Public Sub Combine(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Combine
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Sería más eficaz combinar estas condenas. Combine y volver a escribir.")
    End Sub

    ''' <summary>
    ''' Flags a sentence whose meaning is unclear and asks for a rewrite that makes it evident to
    ''' the reader.
    ''' </summary>
    Public Sub SentenceUnclear(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SentenceUnclear
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("No queda claro. Vuelva a escribir para que su significado sea más evidente para el lector.")
    End Sub

    ''' <summary>
    ''' Flags a sentence as too long. It is a short note; ConfusingLongSentence gives the longer
    ''' explanation.
    ''' </summary>
    Public Sub Runon(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Runon
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta es una frase es demasiada larga.")
    End Sub

    ''' <summary>
    ''' Marks the selection as a sentence fragment.
    ''' </summary>
    Public Sub Fragment(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Fragment
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Este es un fragmento de la oración.")
    End Sub

    ''' <summary>
    ''' Labels the selected text as filler that adds length without enough value and asks for it to
    ''' be removed or rewritten. The whole note goes into the comment in a single TypeText call.
    ''' </summary>
    Public Sub Filler(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Filler
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("El texto seleccionado es el relleno que añade a la longitud de su trabajo de investigación sin agregar valor suficiente. Retire o reescriba esta parte de su trabajo de investigación.")
    End Sub

    ''' <summary>
    ''' Marks text that repeats a point already made.
    ''' </summary>
    Public Sub Redundant(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Redundant
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Este texto es repetitivo, ya hizo este punto.")
    End Sub

    ''' <summary>
    ''' Warns that a long, wordy sentence hides its main point. The note adds that complex sentences
    ''' help only when the point stays clear.
    ''' </summary>
    Public Sub ConfusingLongSentence(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ConfusingLongSentence
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Asegúrese de que al escribir que la oración no es tan largo y prolijas que el punto principal es perdido. Oraciones complejas a menudo fortalecen un trabajo de investigación, pero sólo cuando se transmiten claramente el punto.")
    End Sub

    ''' <summary>
    ''' Says the sentence's subject should be easy to understand and plainly tied to its verb, and
    ''' suggests reordering the sentence.
    ''' </summary>
    Public Sub ConfusingSubject(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ConfusingSubject
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("El sujeto de la oración debe ser fácil de entender y claramente conectado con el verbo. Puede ayudar reorganizar la frase de tal manera que la relación entre los sujetos y verbos es clara.")
    End Sub

    ''' <summary>
    ''' Flags an interrupting clause between subject and verb and suggests moving it to the start or
    ''' end of the sentence.
    ''' </summary>
    Public Sub InterruptingThought(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.InterruptingThought
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cuando una oración contiene un pensamiento interrupción que separa el sujeto y el verbo puede ser difícil para el lector captar el punto principal de la oración. Trate de reorganizar la frase por la interrupción de pensamiento es al principio o al final de la frase.")
    End Sub

    ''' <summary>
    ''' Notes that a claim lacks discussed evidence or cited works supporting it.
    ''' </summary>
    Public Sub Evidence(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Evidence
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Aún no ha discutido la evidencia o citar trabajos que apoyan esta afirmación.")
    End Sub

    ''' <summary>
    ''' Asks for a transition. The example phrases in parentheses are part of the same literal
    ''' string, not separate arguments.
    ''' </summary>
    Public Sub Transition(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Transition
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Incluya una transición para una mayor claridad (por ejemplo, de la misma manera, por ejemplo, en contraste, en consecuencia).")
    End Sub

    ''' <summary>
    ''' Says a transitional statement is missing or too weak.
    ''' </summary>
    Public Sub TransitionWeak(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.TransitionWeak
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Su declaración de transición falta o es demasiado débil.")
    End Sub

    ''' <summary>
    ''' Asks for parallel construction within the sentence.
    ''' </summary>
    Public Sub Parallel(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Parallel
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilice la construcción paralela dentro de formato de oración.")
    End Sub

    ''' <summary>
    ''' Says the selected sentence should begin a new paragraph.
    ''' </summary>
    Public Sub NewParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.NewParagraph
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta frase debería ser un párrafo nuevo.")
    End Sub

    ''' <summary>
    ''' Inverse of NewParagraph: asks for the sentence to be merged into the previous paragraph. The
    ''' string ends with a space, and TypeText enters that trailing space into the comment as
    ''' written.
    ''' </summary>
    Public Sub NoNewParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.NoNewParagraph
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta frase no debería comenzar un nuevo párrafo. Es mejor combinar e integrar esto en el párrafo anterior para hacer la organización más clara y más lógica. ")
    End Sub

    ''' <summary>
    ''' Warns against overly long paragraphs. No length is measured; the note is added regardless of
    ''' the selection's size.
    ''' </summary>
    Public Sub ParagraphTooLong(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ParagraphTooLong
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Por lo general, deben evitarse los párrafos excesivamente largos.")
    End Sub

    ''' <summary>
    ''' Warns against short paragraphs. The "four sentences" threshold exists only in the message
    ''' wording; the code counts nothing.
    ''' </summary>
    Public Sub ParagraphTooShort(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ParagraphTooShort
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Evite párrafos cortos (es decir, menos de cuatro frases). Solo use párrafos cortos para la introducción, conclusiones y listas.")
    End Sub

    ''' <summary>
    ''' Marks a section as not clearly related to the stated topic and asks for it to be revised or
    ''' removed.
    ''' </summary>
    Public Sub OffFocus(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.OffFocus
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta parte del trabajo de investigación no está claramente relacionada con su tema declarado. Revise o elimine esta sección para aumentar la claridad y la fuerza del texto.")
    End Sub

    ''' <summary>
    ''' Says this material should be introduced earlier in the paper.
    ''' </summary>
    Public Sub StateEarlier(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.StateEarlier
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esto debería introducirse antes en el trabajo de investigación.")
    End Sub

    ''' <summary>
    ''' Mirror of StateEarlier: says the material should come later in the paper.
    ''' </summary>
    Public Sub StateLater(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.StateLater
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esto debería introducirse más tarde en el trabajo de investigación.")
    End Sub

    ''' <summary>
    ''' Notes that reusing the same sentence structure makes the text tiresome to read and weakens
    ''' it.
    ''' </summary>
    Public Sub VarySentence(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.VarySentence
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilizar la misma estructura de la frase de repente a lo largo de un trabajo de investigación hace que sea una tarea de leer y puede debilitar la eficacia del texto.")
    End Sub

    ''' <summary>
    ''' Notes frequent repetition of similar words and asks for broader vocabulary.
    ''' </summary>
    Public Sub VaryVocabulary(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.VaryVocabulary
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Repetición frecuente de palabras similares debilita prosa y desanima a la gente de lectura hasta el final de un ensayo. Utilice una variedad amplia de palabras para efectivamente demostrar la intención y aumentar la legibilidad del texto.")
    End Sub

    ''' <summary>
    ''' Says the connection between the selected ideas is unclear.
    ''' </summary>
    Public Sub ConnectionUnclear(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ConnectionUnclear
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La conexión entre estas ideas no está clara.")
    End Sub

    ''' <summary>
    ''' Asks for more detail to explain or support the line of thought.
    ''' </summary>
    Public Sub MoreDetail(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.MoreDetail
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Añada detalles adicionales para explicar o apoyar esta línea de pensamiento más completamente.")
    End Sub

    ''' <summary>
    ''' Notes a paragraph missing its topic sentence. The text is typed exactly as given, with no
    ''' final period.
    ''' </summary>
    Public Sub MissingTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.MissingTopicSentence
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Este párrafo le falta una frase del tema")
    End Sub

    ''' <summary>
    ''' States that each paragraph should cover one idea and that all its sentences should relate to
    ''' that idea.
    ''' </summary>
    Public Sub RelateTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.RelateTopicSentence
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cada párrafo debe a sólo una idea. La frase del tema y todas otras oraciones dentro del párrafo deben relacionarse y acercarse la misma idea.")
    End Sub

    ''' <summary>
    ''' Notes a paragraph missing one or two introductory or organising sentences. The slash in the
    ''' string is typed literally.
    ''' </summary>
    Public Sub MissingOrganizingSentence(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.MissingOrganizingSentence
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Este párrafo le falta una frase o dos introductoria/organizante.")
    End Sub

    ''' <summary>
    ''' Asks for sentences within a paragraph to follow a systematic order, such as chronological or
    ''' simple to complex.
    ''' </summary>
    Public Sub SentenceOrder(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SentenceOrder
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Oraciones en un párrafo deben ordenarse sistemáticamente (por ejemplo, comparar y contrastar, cronológico, simple a complejas, de menos importante a lo más importante, etc.).")
    End Sub

    ''' <summary>
    ''' Asks for transition words that tell the reader how the passage is organised.
    ''' </summary>
    Public Sub CommunicateOrder(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.CommunicateOrder
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Informe al lector de la organización de la frase con el uso de palabras de transición (por ejemplo, primero o más importante).")
    End Sub

    ''' <summary>
    ''' Advises starting with familiar information before introducing new detail, assuming the
    ''' reader knows less than the writer.
    ''' </summary>
    Public Sub EaseIntoDifficult(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.EaseIntoDifficult
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Permita al lector facilitar información nueva y difícil dentro del trabajo de investigación. Inicie el párrafo con información familiar y luego introduzca lentamente el detalle y la información que no estén familiarizado. Siempre asuma que el lector no está tan familiarizado con el tema como el escritor.")
    End Sub

    ''' <summary>
    ''' Asks for an introductory paragraph that presents the section's key terms. The method name is
    ''' spelled as the IComments member it implements; renaming that member in this Implements
    ''' clause alone breaks the binding.
    ''' </summary>
    Public Sub InrodcutoryParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.InrodcutoryParagraph
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta sección necesita un párrafo introductorio para guiar al lector. Introduzca los términos claves de esta sección para el lector.")
    End Sub

    ''' <summary>
    ''' Says each main point needs direct support from the literature.
    ''' </summary>
    Public Sub SupportMainPoints(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SupportMainPoints
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cada punto principal debe tener el apoyo directo de la literatura.")
    End Sub

    ''' <summary>
    ''' Says the section needs further revision.
    ''' </summary>
    Public Sub Revise(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Revise
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta sección debería revisarse más.")
    End Sub

    ''' <summary>
    ''' Describes a parenthetical citation: author surname and year, sometimes with a page number.
    ''' </summary>
    Public Sub CitationsParenthetical(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.CitationsParenthetical
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Una citación entre paréntesis común incluye el apellido del autor y el año de publicación; bajo ciertas circunstancias también se incluye un número de página.")
    End Sub

    ''' <summary>
    ''' Explains citing a single-author work when the author is named in the text: the year follows
    ''' the name in parentheses.
    ''' </summary>
    Public Sub CitationWithinText(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.CitationWithinText
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Al citar un trabajo único por un solo autor con el autor llamado dentro del texto, el año de la obra (y a veces el número de página) debe seguir inmediatamente el nombre del autor entre paréntesis. No es necesario el nombre del autor en la citación entre paréntesis.")
    End Sub

    ''' <summary>
    ''' Asks for the citation to sit inside the quoted sentence, before its closing punctuation.
    ''' </summary>
    Public Sub CiteInsidePunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.CiteInsidePunctuation
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Asegúrese de incluir la citación dentro de una frase que se cita, es decir, antes del final de la puntuación de la frase (.,?, o!)")
    End Sub

    ''' <summary>
    ''' Asks for secondary sources to be marked "as cited in" inside the parenthetical citation.
    ''' Single quotes need no escaping in a VB string, and the trailing space is typed as well.
    ''' </summary>
    Public Sub AsCitedIn(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.AsCitedIn
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Fuentes secundarias deben identificarse con una citación que indica 'como citado en', 'citado en' dentro de la citación entre paréntesis. ")
    End Sub

    ''' <summary>
    ''' Says authors who share a surname should be cited with their initials every time.
    ''' </summary>
    Public Sub SameSurname(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SameSurname
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Autores con el mismo apellido también deben tener sus iniciales en cada citación en el texto.")
    End Sub

    ''' <summary>
    ''' Shortest note here: marks a claim as needing a citation.
    ''' </summary>
    Public Sub CitationNeeded(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.CitationNeeded
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Citación requerida.")
    End Sub

    ''' <summary>
    ''' Flags an in-text citation with no matching reference-list entry and names possible causes,
    ''' such as authors left out of the citation or the reference.
    ''' </summary>
    Public Sub CitationMismatch(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.CitationMismatch
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta citación no tiene una entrada correspondiente en la página de referencia. Esto puede ser debido a la supervisión, o usted puede no haber incluido todos los autores en el listado de citación o referencia.")
    End Sub

#End Region


End Class
