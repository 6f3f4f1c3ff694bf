' Ribbon button handlers that attach a fixed Spanish feedback note to whatever the user has
' selected in the open Word document, covering spacing, margins, grammar, word choice, bias,
' plagiarism and punctuation. Every handler takes the same two steps through the shared
' applicationObject: it adds a comment anchored to the current selection's range, then types its
' fixed text through the Selection. The order matters: adding a comment through Selection.Comments
' moves the insertion point into the new comment, so the typed text becomes the comment body and
' does not overwrite the selected passage. The handlers keep no state and do not call one another,
' so they can run in any order and any number of times, and each click adds a separate comment.
Imports System
Imports Extensibility
Imports Office = Microsoft.Office.Core
Imports Word = Microsoft.Office.Interop.Word
Imports Microsoft.Office.Core
Imports CustomComments

Partial Public Class ConnectEsp39
    Implements Extensibility.IDTExtensibility2
    Implements Office.IRibbonExtensibility
    Implements IComments

    ''' <summary>
    ''' Each handler has the Sub(IRibbonControl) shape that a ribbon onAction callback needs. The
    ''' ribbon binds it by name at run time, so renaming a handler breaks its button without a
    ''' compile error.
    ''' </summary>
    Public Sub ParagraphIndent(ByVal control As IRibbonControl) 'Grammar 
        ' Selection.Range is read here, before any typing, so the comment is anchored to the
        ' user's passage. After Add returns, the selection sits inside the comment, which is why
        ' the next line needs no explicit target.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' With the insertion point now in the comment, TypeText writes this sentence as the
        ' comment body. Swapping these two lines would type the note over the selected document
        ' text instead.
        applicationObject.Selection.TypeText("Aplique sangría de este párrafo.")
    End Sub
    ''' <summary>
    ''' Same two-step pattern as ParagraphIndent. The note names a quotation rather than a
    ''' paragraph, so the reviewer should select the quoted passage before clicking.
    ''' </summary>
    Public Sub QuoteIndent(ByVal control As IRibbonControl) 'Grammar 
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Aplique sangría a esta citación.")
    End Sub
    ''' <summary>
    ''' SingleLineSpacing and DoubleLineSpacing each prescribe a specific spacing value, whereas
    ''' ReSReadSpacing below only says the spacing looks wrong.
    ''' </summary>
    Public Sub SingleLineSpacing(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta sección de texto debe tener espacio simple.")
    End Sub
    Public Sub DoubleLineSpacing(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta sección del texto debe estar a espacio doble.")
    End Sub
    ''' <summary>
    ''' InsertLine and Removeextraline give opposite advice, so the anchor matters. With a collapsed
    ''' selection the note marks a point in the text rather than a span.
    ''' </summary>
    Public Sub InsertLine(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Inserte una línea aquí.")
    End Sub
    Public Sub Removeextraline(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Hay una línea innecesaria aquí; deba eliminarlo.")
    End Sub
    ''' <summary>
    ''' The margin and spacing notes in IncorrectMargins and ReReadSpacing both end by sending the
    ''' writer back to the assignment instructions rather than stating a target value.
    ''' </summary>
    Public Sub IncorrectMargins(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Los márgenes se parecen de ser incorrecto. Por favor vuelva a leer las instrucciones de asignación para corregir este error.")
    End Sub
    Public Sub ReReadSpacing(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("El espaciado entre líneas se parece de ser incorrecto. Por favor vuelva a leer las instrucciones de asignación para corregir este error.")
    End Sub

    ''' <summary>
    ''' The pronoun notes start here. PronounAmbiguity covers unclear references to an earlier
    ''' sentence or idea, while PronounAgreement covers number and gender agreement.
    ''' </summary>
    Public Sub PronounAmbiguity(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("No use pronombres refiriéndose a la frase anterior, pensamiento o idea. Ambigüedad en el uso de la voz y el uso de comparaciones vagas debe ser evitada porque crea confusión en el trabajo de investigación.")
    End Sub
    Public Sub PronounAgreement(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Pronombres se utilizan para reemplazar los sustantivos y deben estar de acuerdo con todas las otras palabras en la oración tanto en número como en el género.")
    End Sub
    ''' <summary>
    ''' Short single-sentence notes like this and Contractions fit comfortably in the comment
    ''' balloon. The longer notes further down produce multi-line comments.
    ''' </summary>
    Public Sub Anthropomorphism(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Expresión de cualidades humanas no debe utilizarse cuando se refiere a animales o cosas.")
    End Sub
    Public Sub Contractions(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Evite usar contracciones en escritura formal.")
    End Sub
    ''' <summary>
    ''' WeakLanguage and StrongLanguage give opposite advice about hedging, and the reviewer picks
    ''' one per passage. Nothing in the code checks the selected text.
    ''' </summary>
    Public Sub WeakLanguage(ByVal control As IRibbonControl) 'Language Intensity
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("El lenguaje en este pasaje es demasiado débil. No use lenguaje de clasificación (por ejemplo, parece o tiende) cuando es apropiado usar lenguaje definitivo.")
    End Sub

    Public Sub StrongLanguage(ByVal control As IRibbonControl) 'Lexical Precision
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The paired ꞌ characters standing in for quotation marks are not the VB double-quote
        ' character, so they need no doubling inside the literal and reach the comment exactly as
        ' written.
        applicationObject.Selection.TypeText("Tenga cuidado del uso de lenguaje demasiado fuerte y definitivo. Rara vez son eventos actuales o históricos, investigación o comportamientos de los pueblos fácilmente definidas por una sola perspectiva. Ser cauteloso al mitificar puntos como ꞌꞌverdadꞌꞌ o ꞌꞌprobada incuestionable,ꞌꞌ o ꞌꞌ que no solamente es falso, no probada y cuestionable, pero también puede debilitar la resistencia del trabajo de investigación.")
    End Sub
    Public Sub Drama(ByVal control As IRibbonControl) 'Language Intensity
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Lenguaje dramático o escritura excesivamente creativa socava la fuerza del trabajo de investigación y distrae al lector del mensaje clave del trabajo. Revise esta sección para apoyar mejor los argumentos o puntos que se están realizadas.")
    End Sub
    ''' <summary>
    ''' Vagueness and Casual type the same sentence apart from the opening adjective, but each holds
    ''' its own copy of the literal. Editing the wording of one leaves the other unchanged.
    ''' </summary>
    Public Sub Vagueness(ByVal control As IRibbonControl) ' Language Intensity
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Lenguaje vago puede disminuir la calidad general de un documento y permitir que un lector no entienda temas clave, puntos o argumentos. Revise esta sección para aumentar su claridad.")
    End Sub
    Public Sub Casual(ByVal control As IRibbonControl) 'Language Intensity
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Lenguaje casual puede disminuir la calidad general de un documento y permitir que un lector no entienda temas clave, puntos o argumentos. Revise esta sección para aumentar su claridad.")
    End Sub
    ''' <summary>
    ''' QuoteOveruse asks the writer to paraphrase, whereas the punctuation handlers further down
    ''' explain how quotation marks are used. These notes complement each other rather than overlap.
    ''' </summary>
    Public Sub QuoteOveruse(ByVal control As IRibbonControl) 'Lexical Precision
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cotizaciones directas deben ser usadas con moderación. Es mejor parafrasear e integrar este pasaje.")
    End Sub
    Public Sub RhetoricalQuestions(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Evite utilizar preguntas retóricas en escritura formal como rara vez añaden valor.")
    End Sub
    ''' <summary>
    ''' UnfamiliarTerm asks for a definition at first use, and TermOveruse targets repeated jargon.
    ''' Selecting only the term keeps the anchor precise.
    ''' </summary>
    Public Sub UnfamiliarTerm(ByVal control As IRibbonControl) 'Language Intensity
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Este término no es bastante familiar para utilizar sin definición. Defina este término la primera vez que se utiliza en el texto para que el lector comprenda el uso del término en todo el documento.")
    End Sub
    Public Sub TermOveruse(ByVal control As IRibbonControl) 'Language Intensity
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("El uso excesivo de términos técnicos (es decir, jerga) que son innecesarios o irrelevantes debilita el trabajo de investigación. Trate de ser creativo en la expresión de la palabra y no utilizar el mismo término repetidamente.")
    End Sub
    ''' <summary>
    ''' The note quotes example phrases with ASCII apostrophes. Inside a VB double-quoted string
    ''' these are plain characters, not comment markers.
    ''' </summary>
    Public Sub Labelling(ByVal control As IRibbonControl) 'Bias
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Asegúrese de que al identificar personas - especialmente las personas vivas- que la caracidad se da en cómo ellos están tachados. Por ejemplo, una forma adecuada para abordar a un grupo de personas dentro de un trabajo sería 'individuos quienes han sido diagnosticados con un trastorno de la personalidad' en lugar de abordar el grupo como 'grupo de trastorno del personalidad.'")
    End Sub
    ''' <summary>
    ''' The bias notes are Labelling and RaceandEthnicitySensitivity. Both are advisory text only
    ''' and perform no lookup or matching on the selection.
    ''' </summary>
    Public Sub RaceandEthnicitySensitivity(ByVal control As IRibbonControl) 'Bias
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Deberán utilizarse los términos apropiados específicos en referencia a la etnia y raza consistentemente a lo largo del trabajo de investigación.")
    End Sub
    ''' <summary>
    ''' Lists four plagiarism cases, labelled a) to d), within one literal. This produces a single
    ''' comment rather than one per case.
    ''' </summary>
    Public Sub Plagiarism(ByVal control As IRibbonControl) 'Stylistic Control
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Este pasaje parece ser plagiado. Plagio incluye: a) no citar otro trabajo cuando haya utilizado ideas de esa persona; b) copiar el trabajo de otro o simplemente cambiar una palabra o dos en un pasaje o frase (incluso si usted cita); c) copia de otro trabajo sin citación de presupuesto adecuado; o d) copiar su propio trabajo sin citación correspondiente. Asegúrese de que su trabajo de investigación no contiene plagio.")
    End Sub
    ''' <summary>
    ''' The grammatical person notes are FirstPerson, SecondPerson and ThirdPerson, and EditorialWe
    ''' narrows the rule for "nosotros". They are separate buttons, so a passage can receive several
    ''' of these comments.
    ''' </summary>
    Public Sub FirstPerson(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Evite utilizar la primera persona en escritura formal.")
    End Sub
    Public Sub SecondPerson(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Evite utilizar la segunda persona en escritura formal.")
    End Sub
    Public Sub ThirdPerson(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("No se refieren a sí mismo en tercera persona.")
    End Sub
    Public Sub EditorialWe(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The single quotes around nosotros are literal characters inside the string and need no
        ' escaping in VB.
        applicationObject.Selection.TypeText("Utilice 'nosotros' sólo cuando se refiere a sí mismo y sus coautores.")
    End Sub
    ''' <summary>
    ''' ActiveVoice and PassiveVoice give opposite advice. Choosing between them is left to the
    ''' reviewer, since the handler does not inspect the selected sentence.
    ''' </summary>
    Public Sub ActiveVoice(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilice verbos en la voz activa en lugar de pasiva.")
    End Sub
    Public Sub PassiveVoice(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("En este caso, utilice la voz pasiva para llamar la atención sobre el objeto de la oración.")
    End Sub
    ''' <summary>
    ''' The tense handlers UsePastTense, UsePresentTense, UseFutureTense and UseConsistentTense
    ''' differ only in the tense their note names.
    ''' </summary>
    Public Sub UsePastTense(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilice el tiempo pasado.")
    End Sub
    Public Sub UsePresentTense(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilice el tiempo presente.")
    End Sub
    Public Sub UseFutureTense(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use el tiempo futuro.")
    End Sub
    Public Sub UseConsistentTense(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilice un tiempo de verbo consistente a lo largo de este pasaje.")
    End Sub

    ''' <summary>
    ''' The punctuation handlers start here. Unlike the short grammar notes above, each explains the
    ''' mark's use with examples inside the comment text.
    ''' </summary>
    Public Sub PunctPeriods(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The periods in the abbreviations and initials are ordinary characters in the literal and
        ' pass straight into the comment.
        applicationObject.Selection.TypeText("Puntos (.) se utilizan más frecuentemente para terminar oraciones declarativas. También se utilizan en muchas abreviaturas (p. ej., pH.d., Dr., Sra.) y observando las iniciales de un nombre, como D. B. Cooper.")
    End Sub
    Public Sub PunctCommas(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The example list with commas sits inside the string, so the commas are text, not
        ' argument separators.
        applicationObject.Selection.TypeText("Al presentar las listas de tres o más elementos, asegúrese de separar cada elemento con una coma (por ejemplo, leche, pan, y mantequilla). Comas también pueden utilizarse para ayudar al lector en hacer sentido de pasajes largos o frases compuestas señalando oportunidades para pausasbreves.")
    End Sub
    Public Sub PunctExclmationMark(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilice un signo de exclamación (!) para transmitir el énfasis de un punto determinado o un arrebato/clamor en el diálogo, pero utilizarlo con moderación para evitar socavar la fuerza de su texto. Esta marca debe aparecer dentro de Comillas, corchetes y paréntesis sólo cuando es parte del texto original.")
    End Sub
    Public Sub PunctColons(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Agregar dos puntos (:) después de una cláusula de frase clave para agregar texto siguiente que subraya o elabora sobre el significado de la cláusula de frase clave.")
    End Sub
    Public Sub PunctSemicolons(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Un punto y coma (;) debe ser utilizado para separar cláusulas independientes dentro de una frase.")
    End Sub
    ''' <summary>
    ''' The ASCII apostrophe in parentheses is plain text inside the double-quoted literal. Only a
    ''' double-quote character would need doubling.
    ''' </summary>
    Public Sub PunctSingleQuote(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Comillas simples (') pueden utilizarse dentro de las comillas dobles para denotar el texto que originalmente figuraba dentro de comillas dobles en el material original de pasaje o fuente.")
    End Sub
    Public Sub PunctDoubleQuote(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The mark shown in parentheses is the ″ double-prime character, not the VB quote
        ' character. That lets the literal display a quotation mark without an escaped "" pair.
        applicationObject.Selection.TypeText("Se utilizan comillas dobles (″) al principio y al final de una citación directa (no-block). También se puede utilizar para comunicar la irónica slang naturaleza de una palabra o frase o para identificar títulos de artículo o capítulo dentro de texto.")
    End Sub
    Public Sub PunctParentheses(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The nested parentheses in the examples are unbalanced-looking text only. VB ignores
        ' parentheses inside a string literal.
        applicationObject.Selection.TypeText("Entre paréntesis () se utilizan más a menudo para identificar elementos independientes dentro de una oración o párrafo, como referencias bibliográficas (ver tabla 12). También se utilizan para indicar los elementos que aparecen en una serie (por ejemplo, (a) manzanas, (b) peras, naranjas (c)) y adjuntar algunos datos numéricos o estadísticos, como información estadística, fórmulas y ecuaciones.")
    End Sub
    Public Sub PunctBrackets(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The square brackets are literal characters with no special meaning in a VB string.
        applicationObject.Selection.TypeText("Corchetes ([]) son usados para resaltar cambios citaciones añadidas por alguien distinto del autor del material fuente. También pueden utilizarse soportes para insertar material entre paréntesis dentro del texto ya encerrado entre paréntesis, o para denotar ciertos tipos de datos estadísticos, tales como intervalos de confianza.")
    End Sub
    Public Sub PunctHyphen(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilice un guión (-) al crear términos compuestos de más de una palabra.")
    End Sub
    ''' <summary>
    ''' The hyphen, en dash and em dash handlers rely on the literals holding the exact Unicode dash
    ''' characters. Retyping them as ASCII hyphens would change what the comment displays.
    ''' </summary>
    Public Sub PunctEnDash(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Utilice un guión corto (-) para unir palabras de peso similar en un adjetivo compuesto, como el pastel de trasplante o blackberry–rhubarb de heart–lung.")
    End Sub
    Public Sub PunctEmDash(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The — in parentheses is the em dash character itself, placed directly in the literal.
        applicationObject.Selection.TypeText("Utilice un guión largo (—) para agregar texto a una frase que complementa o diverge de la cláusula principal. No deben aparecer espacios a ambos lados del guión.")
    End Sub
    ''' <summary>
    ''' Spelling gives the shortest note and does not name the correct spelling. The reviewer should
    ''' select just the misspelled word so the anchor identifies it.
    ''' </summary>
    Public Sub Spelling(ByVal control As IRibbonControl) 'Grammar
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta palabra está mal escrita.")
    End Sub

End Class
