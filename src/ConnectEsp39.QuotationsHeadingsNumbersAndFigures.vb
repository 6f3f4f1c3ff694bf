' Ribbon button callbacks that each attach one fixed Spanish style-guide remark as a Word comment
' on the user's current selection. The remarks cover citations, footnotes, quotations, headings,
' numbers, page numbering, data displays, figures and tables. Every handler makes the same two
' calls on the selection of the Word application held in applicationObject: it adds an empty
' comment anchored to the selection's range, then types the remark through the selection. The
' typed text becomes the comment body only because the comment is added first through the
' selection, which moves the insertion point into the new comment. Reversing the two calls would
' type the remark into the document body instead. None of the handlers inspect the document, so
' the reviewer alone decides when a remark applies.
Imports CustomComments
Imports Microsoft.Office.Core
Imports Extensibility
Imports System.Runtime.InteropServices

Imports Word = Microsoft.Office.Interop.Word

Partial Public Class ConnectEsp39
    Implements Extensibility.IDTExtensibility2
    Implements IComments
    Implements IRibbonExtensibility

#Region "Citations"
    ''' <summary>
    ''' Asks that a work with an unknown author, or a legal reference, be cited in the text by a
    ''' shortened title and the year. The message is fixed and does not depend on which text is
    ''' selected.
    ''' </summary>
    Public Sub UnknownAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.UnknownAuthor
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Para una obra que tiene un autor desconocido o una referencia que es material legal, citar en el texto la forma abreviada del título y el año de publicación.")
    End Sub
#End Region

#Region "Footnotes"
    ''' <summary>
    ''' Asks that footnotes stay brief and carry one simple thought, and notes that numbered notes
    ''' usually give source information. Like the Citations handler, it sits outside the Quotes
    ''' region but uses the same add-then-type sequence.
    ''' </summary>
    Public Sub Footnotes(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Footnotes
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Las notas se utilizan para reforzar el texto y no debe ser excesivamente elaborados o expresar cualquier información innecesaria. A pie de página debe retransmitir uno simple pensamiento no varios pensamientos complejos. Cuando se numera una nota al pie es típicamente la retransmisión de información acerca de las fuentes dentro del texto.")
    End Sub
#End Region

#Region "Quotes"
    ''' <summary>
    ''' Reminds the writer that quoting another work needs the author, the year, and a page or
    ''' paragraph number.
    ''' </summary>
    Public Sub Required(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Required
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cuando citando otra obra en el autor de incluir trabajo de investigación, año y número de citación o párrafo de la página.")
    End Sub

    ''' <summary>
    ''' Asks that an in-text quotation be worked into the sentence structure and set in double
    ''' quotation marks.
    ''' </summary>
    Public Sub InTextQuotations(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.InTextQuotations
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Una citación en el texto debe integrar eficazmente en la estructura de la frase o párrafo de su trabajo de investigación y debe aparecer entre comillas dobles.")
    End Sub

    ''' <summary>
    ''' The shortest remark in the Quotes group: it only says that long quotations should be set
    ''' off. The layout details are in BlockQuotes and AfterPunctuation.
    ''' </summary>
    Public Sub LongQuotes(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.LongQuotes
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Particularmente largas citaciones deben aparecer como una citación.")
    End Sub

    ''' <summary>
    ''' Gives the block-quotation layout: left-justified, starting on its own line, indented half an
    ''' inch from the left margin, with (surname, year, p. #) after the closing punctuation. Its
    ''' last clause repeats AfterPunctuation's wording, so a change to that rule belongs in both
    ''' strings.
    ''' </summary>
    Public Sub BlockQuotes(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.BlockQuotes
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cotizaciones de bloque se formatean correctamente por izquierda justificar el texto de la cita, comenzando la citación en su propia línea, sangría la citación toda una media pulgada desde el margen izquierdo y citando la fuente (apellido, año, p. #) en paréntesis después de la puntuación de la citación.")
    End Sub

    ''' <summary>
    ''' Covers quotations under 40 words: the citation goes after the closing quotation marks and
    ''' before the punctuation. This is the reverse of the block-quote order in AfterPunctuation.
    ''' </summary>
    Public Sub InsidePunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.InsidePunctuation
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Para cotizaciones de menos de 40 palabras la citación debe aparecer después de las comillas y antes de la puntuación.")
    End Sub

    ''' <summary>
    ''' The block-quote counterpart of InsidePunctuation: the parenthetical (surname, year, p. #)
    ''' follows the quotation's punctuation.
    ''' </summary>
    Public Sub AfterPunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.AfterPunctuation
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Para cotizaciones de bloque citar la fuente (apellido, año, p. #) en paréntesis después de la puntuación de la citación.")
    End Sub

    ''' <summary>
    ''' The longest quotation remark. Direct quotations must match the source except for
    ''' capitalising the first letter, and every other change or omission must be marked. A citation
    ''' inside the quoted material may be dropped unless that would alter the meaning.
    ''' </summary>
    Public Sub QuoteChanges(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.QuoteChanges
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Todas directo citaciones deben ser citadas exactamente como está escrito en la fuente original, a excepción de cambiar el caso de la primera letra de la primera palabra con una letra mayúscula. Todos los otros cambios u omisiones de la fuente original exacta cuando citando debe indicarse, excepto cuando hay una citación en el material original que está citando, en cuyo caso se puede omitir la citación a menos que hacerlo alteraría el significado de la citación.")
    End Sub

    ''' <summary>
    ''' Explains nesting: double marks for the outer quotation and single marks for a quotation
    ''' inside it. The single marks need no escaping in the Visual Basic string literal, because
    ''' only double quotes delimit it.
    ''' </summary>
    Public Sub QuotationwithinaQuote(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.QuotationwithinaQuote
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Las comillas dobles se utilizan cuando algo es citado dentro de un presupuesto. La citación más externo está indicada por comillas dobles y una citación dentro de la oferta es indicada por marcas de comilla simple (es decir, ' ').")
    End Sub

    ''' <summary>
    ''' A short directive asking that the selected quotation be worked into the sentence so that it
    ''' reads grammatically. Unlike InTextQuotations, it states no quotation-mark rule.
    ''' </summary>
    Public Sub IntegrateQuote(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.IntegrateQuote
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Integrar esta citación en la frase para que tenga sentido y es gramaticalmente correcto.")
    End Sub

    ''' <summary>
    ''' Forms a pair with IntroClauseColon. A phrase introducing a quotation takes a comma and a
    ''' clause takes a colon, so the reviewer picks the button that matches the lead-in.
    ''' </summary>
    Public Sub IntroPhraseComma(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.IntroPhraseComma
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Una frase que introduce una citación debe seguirse por una coma.")
    End Sub

    ''' <summary>
    ''' The colon half of the pair. Its text differs from IntroPhraseComma only in naming a clause
    ''' and "dos puntos" (a colon).
    ''' </summary>
    Public Sub IntroClauseColon(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.IntroClauseColon
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Una cláusula que introduce una citación debe ser seguida de dos puntos.")
    End Sub

    ''' <summary>
    ''' A third lead-in option, for a quotation that needs no punctuation before it at all.
    ''' </summary>
    Public Sub NoPrecedingPunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.NoPrecedingPunctuation
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta citación no necesita cualquier puntuación anterior.")
    End Sub
#End Region

#Region "Headings"
    ''' <summary>
    ''' Advises against using subheadings in only one section. Nothing here counts the section's
    ''' subheadings; the comment is added wherever the selection is.
    ''' </summary>
    Public Sub TwoSubheadings(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.TwoSubheadings
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Evite el uso de las subpartidas solo en una sección.")
    End Sub

    ''' <summary>
    ''' The method name alone does not say what is missing; the text shows it is a heading,
    ''' suggesting one at the selected spot.
    ''' </summary>
    Public Sub Missing(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Missing
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Encabezados de guiarán al lector. Una partida iría bien aquí.")
    End Sub

    ''' <summary>
    ''' Asks for a page break before this heading. The handler only adds the comment and inserts no
    ''' break itself.
    ''' </summary>
    Public Sub NewPage(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.NewPage
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta partida debe iniciar una nueva página. Insertar un salto de página aquí.")
    End Sub

    ''' <summary>
    ''' General advice to use section headings and subheadings to guide the reader. Missing, by
    ''' contrast, points at one specific place.
    ''' </summary>
    Public Sub UseHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.UseHeadings
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilice la sección de partidas y subpartidas para guiar al lector.")
    End Sub

    ''' <summary>
    ''' Asks for the same formatting on all headings of the same level.
    ''' </summary>
    Public Sub HeadingsConsistent(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.HeadingsConsistent
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilice un formato coherente para las partidas del mismo nivel.")
    End Sub

    ''' <summary>
    ''' Asks that heading levels show how passages relate to one another. It complements
    ''' HeadingsConsistent, which concerns formatting within a single level.
    ''' </summary>
    Public Sub HeadingLevels(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.HeadingLevels
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilice el nivel de la partida para comunicar la relación de pasajes uno al otro.")
    End Sub

    ''' <summary>
    ''' Positive feedback rather than a correction, yet it is still added as a comment through the
    ''' same two calls.
    ''' </summary>
    Public Sub NiceHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.NiceHeadings
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Buen uso de las partidas.")
    End Sub
#End Region

#Region "Numbers"
    ''' <summary>
    ''' Asks that single-digit numbers, zero to nine, be spelled out, for example "dos" rather than
    ''' "2". ZeroTo100 sets the limit at one hundred instead, and the reviewer chooses whichever
    ''' convention applies.
    ''' </summary>
    Public Sub ZeroToNine(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ZeroToNine
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Detallar todos los números de un dígito desde cero a nueve (por ejemplo, ' dos' en lugar de '2').")
    End Sub

    ''' <summary>
    ''' Pairs with ZeroToNine: numbers from 10 upward are normally written as digits, for example
    ''' 10.
    ''' </summary>
    Public Sub TenorAbove(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.TenorAbove
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cuando un número es 10 o por encima en un trabajo de investigación, luego la numeral(s) es normalmente expresado como un número (por ejemplo, 10).")
    End Sub

    ''' <summary>
    ''' Sets a wider threshold than ZeroToNine and TenorAbove: whole numbers from zero to one
    ''' hundred are spelled out, for example "uno o veinte" rather than "1 o 20".
    ''' </summary>
    Public Sub ZeroTo100(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ZeroTo100
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Deletrear números enteros (por ejemplo, 'uno o veinte' en lugar de '1 o 20') de cero a cien.")
    End Sub

    ''' <summary>
    ''' Takes precedence over the digit rules: any number that opens a sentence or a title is
    ''' written as a word, for example "diez" for "10".
    ''' </summary>
    Public Sub BeginningaSentence(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.BeginningaSentence
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("El formato word de un número (por ejemplo, ' diez' en lugar de '10') debe utilizarse con cualquiera de los números que comienzan una frase o título/título.")
    End Sub

    ''' <summary>
    ''' An exception to spelling out: percentages and fractions in mathematical or statistical use
    ''' stay numeric, for example 16%.
    ''' </summary>
    Public Sub MathematicalExpression(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.MathematicalExpression
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cuando un número es citado en formato matemático/estadístico como un porcentaje o una fracción, debe expresarse como un valor numérico (por ejemplo, 16%).")
    End Sub

    ''' <summary>
    ''' An exception for a number placed directly before a unit of measure, which stays numeric, for
    ''' example 10 mg.
    ''' </summary>
    Public Sub MeasurementExpression(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.MeasurementExpression
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cuando un número se indica directamente antes de una unidad de medida debe expresarse como un valor numérico (por ejemplo, 10 mg).")
    End Sub

    ''' <summary>
    ''' Times, ages and dates are normally written as digits, for example 20 años.
    ''' </summary>
    Public Sub TimeDateandAge(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.TimeDateandAge
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cuando un número se expresa como un tiempo, edad o la fecha, luego normalmente se escribe como un número (por ejemplo, 20 años).")
    End Sub

    ''' <summary>
    ''' Plural numbers take no apostrophe. The examples given are spelled-out words (cincuenta,
    ''' sesenta).
    ''' </summary>
    Public Sub PluralNoApostrophe(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.PluralNoApostrophe
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cuando se escriben números en forma plural no deben contener un apóstrofo (por ejemplo, cincuenta, sesenta).")
    End Sub

    ''' <summary>
    ''' Asks for a comma after every three digits: 12500 becomes 12,500. Numbers not usually broken
    ''' up are exempt, such as page numbers, temperatures and serial numbers, so page 1200 stays as
    ''' written.
    ''' </summary>
    Public Sub CommaUse(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.CommaUse
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Comas se insertan normalmente para cada tres dígitos en un número, a menos que comas no comúnmente romper el número, como en el caso de los números de página, temperatura, números de serie.")
    End Sub

    ''' <summary>
    ''' Keeps Roman numerals where they are the norm within a specific framework. For ordinary
    ''' seriation in the paper, Arabic numerals are preferred.
    ''' </summary>
    Public Sub RomanNumerals(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.RomanNumerals
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Si es la norma a utilizar números romanos dentro de un marco específico (por ejemplo, el Super Bowl), es mejor no cambiar a números. Si, sin embargo, es una instancia de seriación utilizado en el trabajo de investigación, más comúnmente se usan números.")
    End Sub

    ''' <summary>
    ''' Decimals below one take a leading zero, so .5 becomes 0.5. A value of one or more is
    ''' unaffected.
    ''' </summary>
    Public Sub Decimals(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Decimals
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Decimales deben tener un cero antes del punto decimal si el número es inferior a uno.")
    End Sub

    ''' <summary>
    ''' Common fractions and widely recognised numbers are written as words, for example "diez
    ''' mandamientos".
    ''' </summary>
    Public Sub CommonandAcceptedNumbers(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.CommonandAcceptedNumbers
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Al expresar común fracciones y números comúnmente reconocidos escriben el número como una palabra (por ejemplo, la sexta, o diez mandamientos).")
    End Sub

    ''' <summary>
    ''' Ordinals follow the same rules as cardinals, so "sexto grado" and "seis grados" are treated
    ''' alike.
    ''' </summary>
    Public Sub OrdinalandCardinal(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.OrdinalandCardinal
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Números ordinales se deben tratar del mismo modo los números cardinales (por ejemplo, ordinal - sexto grado, cardenal - seis grados).")
    End Sub

    ''' <summary>
    ''' The first of three page-number remarks that can each be added on their own. This one only
    ''' asks that page numbers be present.
    ''' </summary>
    Public Sub PageNumbersInclude(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.PageNumbersInclude
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Incluir números de página en su trabajo de investigación.")
    End Sub

    ''' <summary>
    ''' Page numbering starts on the first page of the paper, with the title page not counted, so
    ''' the page after the title page is page 1.
    ''' </summary>
    Public Sub PageNumbersStart(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.PageNumbersStart
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Números de página deben comenzar en la primera página de su trabajo de investigación, sin contar la página del título.")
    End Sub

    ''' <summary>
    ''' Page numbers should be Arabic numerals (1, 2, 3). This matches RomanNumerals' preference for
    ''' Arabic numerals in seriation.
    ''' </summary>
    Public Sub PageNumbersArabic(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.PageNumbersArabic
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Números de página deben aparecer como arábigos (p. ej., 1, 2, 3).")
    End Sub
#End Region

#Region "Data Display"
    ''' <summary>
    ''' Explanatory rather than corrective: it says why data displays help organise material and
    ''' relieve text-heavy manuscripts.
    ''' </summary>
    Public Sub DataDisplaysPurpose(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.DataDisplaysPurpose
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Muestra de datos es importante para organizar el material y transmitir la información al lector, es matemáticamente eficiente y puede iluminar una abrumadora cantidad de información de texto pesado en un manuscrito proporcionando estimulación visual.")
    End Sub

    ''' <summary>
    ''' A design checklist for a data display: organised, serving one primary goal, and flexible
    ''' enough for different kinds of data.
    ''' </summary>
    Public Sub TablesEfficiency(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.TablesEfficiency
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Para preparar eficientemente una visualización de datos, asegúrese de que el diseño está organizado, cumple un objetivo primario y es flexible para usar con diferentes tipos de datos.")
    End Sub

    ''' <summary>
    ''' Warns that too many charts and tables interrupt the flow and layout of the paper.
    ''' </summary>
    Public Sub TablesOverUse(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.TablesOverUse
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("No uso abusivo gráficos y tablas dentro de su trabajo de investigación porque interrumpirá el flujo y el diseño del trabajo de investigación.")
    End Sub

    Public Sub TablesFiguresNumbering(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.TablesFiguresNumbering
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Arábigos deben utilizarse para el número de tablas y figuras en el orden en que aparecen. Cualquier reproducido datos de tablas, figuras o muestra debe primero haber permiso por escrito del propietario del copyright y, a continuación, debe citar crédito adecuado dentro de la leyenda de la tabla.")
    End Sub

    Public Sub TablesFiguresPermission(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.TablesFiguresPermission
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cualquier reproducido datos de tablas, figuras o muestra debe primero haber permiso por escrito del propietario del copyright y, a continuación, debe citar crédito adecuado dentro de la leyenda de la tabla.")
    End Sub
#End Region

#Region "Figures"
    ''' <summary>
    ''' Asks that a figure add necessary information to the text rather than repeat what the text
    ''' already says.
    ''' </summary>
    Public Sub FigureUse(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.FigureUse
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Una figura en el texto de un documento debe proporcionar la información necesaria y añadir, sin repetir, lo ya expuesto en el texto.")
    End Sub

    ''' <summary>
    ''' Distinguishes the legend, which explains icons inside the figure, from the title, which sits
    ''' outside and below it.
    ''' </summary>
    Public Sub FigureDesign(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.FigureDesign
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Una figura debe contener una leyenda (discusión de iconos dentro de la figura) y un título (discusión de figura fuera y debajo de la figura).")
    End Sub

    ''' <summary>
    ''' Follows the same overlap pattern as the table pair: the second sentence is
    ''' Figureconsistency's whole text, so this button delivers both rules.
    ''' </summary>
    Public Sub FigureStandALone(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.FigureStandALone
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Aunque discutidos y que se hace referencia en el texto, una figura debería poder solos sin haber leído el texto. Las figuras que están relacionadas y expresan prioridad similar en el texto deben ser coherentes por la cantidad de espacio que se utiliza para cada uno de ellos.")
    End Sub

    ''' <summary>
    ''' Asks that related figures of similar priority be given similar amounts of space.
    ''' </summary>
    Public Sub Figureconsistency(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Figureconsistency
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Las figuras que están relacionadas y expresan prioridad similar en el texto deben ser coherentes por la cantidad de espacio que se utiliza para cada uno de ellos.")
    End Sub
#End Region

#Region "Tables in text"
    ''' <summary>
    ''' The only handler in the last region, and it bundles four table rules into one comment.
    ''' Highlights must be mentioned in the text, the table must not repeat the text, two tables
    ''' with the same data should be merged, and all tables should share one format.
    ''' </summary>
    Public Sub TablesText(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.TablesText
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Destacados de tablas deben mencionarse en el texto y el lector debe dirigirse a información específica e importante. Sin embargo, la tabla no debe ser una repetición de lo que ya ha explicado el texto. Si dos tablas repiten los mismos datos es mejor combinar estas tablas en uno. Todas las tablas deben tener el mismo formato en el documento.")
    End Sub
#End Region

End Class
