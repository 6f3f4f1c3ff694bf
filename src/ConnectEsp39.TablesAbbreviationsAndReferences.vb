Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Partial Public Class ConnectEsp39
    Implements Extensibility.IDTExtensibility2, IRibbonExtensibility, CustomComments.IComments

    ''' <summary>
    ''' Office finds each ribbon callback by its method name and its single IRibbonControl
    ''' parameter. Renaming a handler or changing its parameter list disconnects its button. The
    ''' control argument is never read, so each handler always types the same fixed text
    ''' whichever control raised it.
    ''' </summary>
    Public Sub TablesCombine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Order matters here. Adding the comment through the Selection moves the insertion
        ' point into the new comment's text, so the TypeText on the next line fills the
        ' comment rather than the document. Typing first would put the feedback into the paper
        ' itself and could replace the selected text, depending on Word's
        ' typing-replaces-selection option. Each click adds a separate comment, so pressing a
        ' button twice on the same range leaves two identical comments. If Comments.Add
        ' throws, the callback exits before any text is typed, so no half-filled feedback is
        ' left behind by this handler.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Si dos tablas repiten los mismos datos es mejor combinar estas tablas en uno.")
    End Sub
    ''' <summary>
    ''' TablesFormat uses the same two steps as TablesCombine. The comment is anchored to
    ''' Selection.Range, so selecting a whole table before clicking attaches the remark to that
    ''' table, while a collapsed caret gives a comment at that single point.
    ''' </summary>
    Public Sub TablesFormat(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Only the fixed sentence is typed; nothing here inspects the document's tables, so the
        ' remark is added whether or not the tables actually differ in format.
        applicationObject.Selection.TypeText("Todas las tablas deben tener el mismo formato en el documento.")
    End Sub
    ''' <summary>
    ''' TableDesign anchors its comment the same way, so the teacher selects the table, or part of
    ''' it, before pressing the button.
    ''' </summary>
    Public Sub TableDesign(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Both sentences sit in one literal with no line break between them, so they land in the
        ' comment as a single paragraph. Splitting them would need a separate TypeText call or a
        ' paragraph mark inside the string.
        applicationObject.Selection.TypeText("La tabla debe contener una cantidad limitada de información y el enfoque en lo que es necesarios y pertinentes para la finalidad primaria. Una tabla debe tener un diseño claro e inteligente que se organiza de manera racional.")
    End Sub
    ''' <summary>
    ''' TableTitles adds a new comment on the selected range. Selecting just the caption line keeps
    ''' the remark tied to the title rather than to the table body.
    ''' </summary>
    Public Sub TableTitles(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Accented characters such as the one in "Títulos" go through TypeText as ordinary Unicode
        ' text, so they reach the comment unchanged.
        applicationObject.Selection.TypeText("Títulos de tabla deben ser directo y conciso con un equilibrio entre la palabrería y vaguedad.")
    End Sub
    ''' <summary>
    ''' TableHeadings follows the same add-then-type order. Pressing it on two different header rows
    ''' gives two independent comments with identical text.
    ''' </summary>
    Public Sub TableHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Changing this literal affects only comments created after the change; comments already
        ' in a document keep the text they were typed with.
        applicationObject.Selection.TypeText("Encabezados de la tabla proporcionan claridad y establecer cómo está estructurado el formato.")
    End Sub
    ''' <summary>
    ''' TableDecimals fits a narrow selection, for example the single column whose values mix one
    ''' and two decimal places, so the comment points at those cells.
    ''' </summary>
    Public Sub TableDecimals(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This is the shortest table remark, and it still goes through the full Comments.Add step,
        ' so even a one-line hint is kept out of the paper's own text.
        applicationObject.Selection.TypeText("Ser coherente con los valores decimales dentro de la tabla.")
    End Sub
    ''' <summary>
    ''' From here to PresentasTable the handlers follow the same pattern as the table handlers:
    ''' add a comment on the selection, then type the remark into it. The three Presentas
    ''' handlers differ only in the medium their text names: texto, gráfico or tabla.
    ''' </summary>
    Public Sub TooComplicated(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' TooComplicated creates a fresh comment each time. Pressing it and then selecting the
        ' same passage again and pressing PresentasGraph leaves two separate comments beside each
        ' other rather than one combined remark.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The remark suggests tables, graphs and text together, which are the three media the
        ' Presentas handlers below name one at a time.
        applicationObject.Selection.TypeText("La manera de que presenta este concepto o datos es demasiado complicada o confusa para sus lectores. Considere separar los puntos de datos en varias tablas o gráficas y presentar en combinación con texto para aumentar la claridad y legibilidad.")
    End Sub
    ''' <summary>
    ''' PresentasText, PresentasGraph and PresentasTable share the same opening and closing words
    ''' around the medium. Editing that shared wording means changing all three literals to keep
    ''' them consistent.
    ''' </summary>
    Public Sub PresentasText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Por presentar esta sección como texto, puede aumentar significativamente su claridad o legibilidad para su audiencia.")
    End Sub
    ''' <summary>
    ''' Because the callback reads nothing from its control argument, the medium named in the
    ''' comment comes only from the literal below, not from which button label the user saw.
    ''' </summary>
    Public Sub PresentasGraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Por presentar esta sección como un gráfico, puede aumentar significativamente su claridad o legibilidad para su audiencia.")
    End Sub
    ''' <summary>
    ''' Renaming any of these three methods detaches its ribbon button, since Office matches the
    ''' callback by name.
    ''' </summary>
    Public Sub PresentasTable(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Por presentar esta sección como una tabla, puede aumentar significativamente su claridad o legibilidad para su audiencia.")
    End Sub
    ''' <summary>
    ''' The abbreviation feedback runs from here to CommonJournalAbbreviations. Each handler
    ''' anchors a new comment to whatever range is selected when the button is pressed, so the
    ''' teacher selects the offending abbreviation first.
    ''' </summary>
    Public Sub GeneralUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' For example, if the teacher selects the three letters of an abbreviation at its first
        ' occurrence, the new comment covers exactly those three characters, and the text below is
        ' typed inside that comment.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The two sentences stay in one literal, so the comment shows them as one paragraph.
        applicationObject.Selection.TypeText("Cuando se utiliza una abreviatura desconocida por primera vez, escriba la palabra completa y sígalo con la abreviatura entre paréntesis. Utilice sólo la abreviatura en todos los contextos sucesivos.")
    End Sub
    ''' <summary>
    ''' CommonAbbreviations uses the same add-then-type order; only the literal distinguishes it
    ''' from GeneralUse.
    ''' </summary>
    Public Sub CommonAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Las abreviaturas deben ser explicadas totalmente con excepción de aquellos que se encuentran como palabras en el diccionario.")
    End Sub
    ''' <summary>
    ''' AbbBeginningaSentence is best used with the sentence's first word selected, so the comment
    ''' sits where the abbreviated form opens the sentence.
    ''' </summary>
    Public Sub AbbBeginningaSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The parenthetical example is part of the literal and is typed into the comment exactly
        ' as written, hyphen and capitals included.
        applicationObject.Selection.TypeText("A partir de una frase, utilice siempre la forma escrita (en contraposición a una forma abreviada) de una palabra. Al escribir la palabra escrita de la abreviatura en el comienzo de una frase de la primera letra debe escribirse con mayúscula en cada parte de la palabra sustitución (por ejemplo, S-Adenosil).")
    End Sub
    ''' <summary>
    ''' LatinAbbreviations anchors its comment to whatever is selected, typically the abbreviation
    ''' in running text rather than one inside parentheses.
    ''' </summary>
    Public Sub LatinAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Abreviaturas latinas son aceptables para su uso en la notación de paréntesis en un trabajo de investigación, pero en el texto, las abreviaturas latinas suelen no utilizarse y deben escribirse fuera para que no se quiten la profesionalidad de la escritura.")
    End Sub
    ''' <summary>
    ''' AbbPlural keeps the same two-step order as the others; its comment receives only the two
    ''' characters on the next line.
    ''' </summary>
    Public Sub AbbPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("NA")
    End Sub

    ''' <summary>
    ''' OverUnderUse attaches one brief remark, so selecting a longer passage makes the comment span
    ''' every abbreviation inside it.
    ''' </summary>
    Public Sub OverUnderUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Evite el uso excesivo o subutilización de las abreviaturas.")
    End Sub
    ''' <summary>
    ''' ScientificUnitofMeasurement suits a selection holding a number and its unit, for example a
    ''' value followed by a unit name, so the comment marks both together.
    ''' </summary>
    Public Sub ScientificUnitofMeasurement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Si se utiliza una unidad científica de medición siguiendo un valor numérico, luego abreviaturas y símbolos pueden usarse; de lo contrario las unidades de medida deben escribirse.")
    End Sub
    ''' <summary>
    ''' CommonJournalAbbreviations follows the same pattern and closes the abbreviation group of
    ''' handlers.
    ''' </summary>
    Public Sub CommonJournalAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La mejor regla es asumir que el lector no está familiarizado con la abreviatura y para escribir la palabra la primera vez que aparece, independientemente de qué revista científica lo reconoce.")
    End Sub
    ''' <summary>
    ''' The reference-list feedback runs from here to NoDOIforArticle. As above, the comment is
    ''' added before the text is typed. The text therefore lands in the comment attached to the
    ''' selected reference entry and leaves the entry unchanged.
    ''' </summary>
    Public Sub RefNewPage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' RefNewPage is usually pressed with the bibliography heading or its first entry selected.
        ' The comment anchors there, and no page break is inserted by this code.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La bibliografía se inicia normalmente en una página separada.")
    End Sub
    ''' <summary>
    ''' RefHeading marks the heading only through the comment; the heading's style and text are left
    ''' as they are.
    ''' </summary>
    Public Sub RefHeading(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La bibliografía debe tener un título coherente con el estilo de escritura necesario para la asignación.")
    End Sub
    ''' <summary>
    ''' HangingIndent checks no paragraph indentation. It types the remark regardless of the
    ''' selected entries' current format.
    ''' </summary>
    Public Sub HangingIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La bibliografía debe estar en formato de guión de suspensión.")
    End Sub
    ''' <summary>
    ''' RefDoubleSpace does not change line spacing either; the selection serves only as the
    ''' comment's anchor.
    ''' </summary>
    Public Sub RefDoubleSpace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La bibliografía debe estar a espacio doble.")
    End Sub
    ''' <summary>
    ''' RefReferenceMismatch does not search the paper for citations. The teacher decides there is a
    ''' mismatch and selects the entry before clicking.
    ''' </summary>
    Public Sub RefReferenceMismatch(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta referencia no tiene una citación correspondiente en su trabajo de investigación. Esto puede ser debido a la supervisión, o usted no ha incluido todos los autores en el listado de citación o referencia.")
    End Sub
    Public Sub RefReferenceDetails(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Las referencias deben ser suficientes para respaldar la investigación pero no es necesario ser innecesariamente largo y tedioso.")
    End Sub
    ''' <summary>
    ''' RefGreatReferencePage uses the same mechanism for praise. Selecting the whole reference list
    ''' attaches the remark to all of it.
    ''' </summary>
    Public Sub RefGreatReferencePage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("¡Gran página de  referencia!")
    End Sub
    ''' <summary>
    ''' Alphabetical, SameAuthor, SameAuthorwithCoauthors and SameAuthorsSameYear each cover one
    ''' ordering rule. Pressing two of them produces two comments, each anchored to the selection
    ''' current at its own click.
    ''' </summary>
    Public Sub Alphabetical(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("El orden de la bibliografía debe ser alfabético por el apellido, letra por letra.")
    End Sub
    Public Sub SameAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Si hay varias obras por el mismo autor(es) y, ponga en orden por año de más antiguo a más reciente.")
    End Sub
    Public Sub SameAuthorwithCoauthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Las entradas con un autor deben venir antes de entradas con ese mismo autor y varios otros autores.")
    End Sub
    ''' <summary>
    ''' SameAuthorsSameYear fits a selection spanning the entries in question, for example two works
    ''' by the same authors from one year, so the comment covers both.
    ''' </summary>
    Public Sub SameAuthorsSameYear(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The space at the end of the literal is typed too, so the comment's text ends with a
        ' space.
        applicationObject.Selection.TypeText("Obras publicados en el mismo año por los mismos autores están ordenadas alfabéticamente por la primera palabra significativa del título. Si las obras son parte de una serie que están dispuestas en el orden de la serie. ")
    End Sub
    ''' <summary>
    ''' RefNoAuthor and RefRefNoAuthor are separate callbacks with different texts, one about
    ''' ordering and one about the author position. Because Office binds by name, the two names must
    ''' stay distinct.
    ''' </summary>
    Public Sub RefNoAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Obras con ningún autor deben ser alfabético por la primera palabra significativa del título.")
    End Sub
    ''' <summary>
    ''' OrganizationAuthor deals with where such an entry is sorted, and RefOrganizationAuthor below
    ''' deals with spelling out the organization's name. Each is wired to its own button.
    ''' </summary>
    Public Sub OrganizationAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Obras con una organización aparece como el autor debe colocarse en orden alfabético por la primera palabra significativa en el nombre de la organización.")
    End Sub
    Public Sub RefSourceInappropriate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Esta fuente no es adecuada para este trabajo de investigación.")
    End Sub
    Public Sub RefPunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Puntuación adecuada falta en esta referencia.")
    End Sub
    ''' <summary>
    ''' RefAuthorName anchors its comment to the selected entry, so selecting just the misplaced
    ''' name narrows the comment to that name.
    ''' </summary>
    Public Sub RefAuthorName(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Si la bibliografía está ordenada alfabéticamente, el apellido del autor debe aparecer primero en la entrada.")
    End Sub
    Public Sub RefMultipleAuthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Normalmente se incluyen todos los autores en la referencia.")
    End Sub
    Public Sub RefOrganizationAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cuando una organización es el autor, no olvide incluir el nombre completo de la organización.")
    End Sub
    Public Sub RefRefNoAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("En trabajos con ningún autor, el título toma la posición de autor.")
    End Sub
    ''' <summary>
    ''' RefAuthorEditors and RefEditorName both concern edited books. The first addresses who takes
    ''' the author position, and the second addresses where the editors appear.
    ''' </summary>
    Public Sub RefAuthorEditors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cuando se hace referencia a un libro editado (no un capítulo en un libro editado) los editores del libro deberían ocupar el lugar del nombre del autor.")
    End Sub
    Public Sub RefEditorName(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The example inside the parentheses is part of the string, so every comment from this
        ' button repeats it word for word.
        applicationObject.Selection.TypeText("Cuando se hace referencia a un libro editado los editores deben ser incluidos inmediatamente después del título del capítulo (por ejemplo, en el Kennedy B. A. (Ed.), título del trabajo va aquí o editado por A. B. Kennedy (Ed.), título del trabajo va aquí).")
    End Sub
    Public Sub RefDate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' As in SameAuthorsSameYear, the trailing space in the literal ends up at the end of the
        ' comment text.
        applicationObject.Selection.TypeText("La fecha de publicación debe incluirse en la referencia. Si no hay ninguna fecha, simplemente coloque n.d. en lugar de la fecha de publicación. ")
    End Sub
    ''' <summary>
    ''' OnlineSources and the handlers below it type into a new comment just as the other reference
    ''' handlers do. The single quotes inside the literal are typed as ordinary characters.
    ''' </summary>
    Public Sub OnlineSources(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Fuentes del internet siempre deben contener 'Obtenido de' y una dirección URL al final de la referencia si no fecha está disponible.")
    End Sub
    Public Sub DOI(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Todas las fuentes deben incluir el fecha si está disponible.")
    End Sub
    ''' <summary>
    ''' DOIFormat keeps the add-then-type order; its comment receives only the two characters on the
    ''' next line.
    ''' </summary>
    Public Sub DOIFormat(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("NA")
    End Sub
    ''' <summary>
    ''' PrintBooks and URL both concern electronic versions of books, and each creates its own
    ''' comment on the current selection.
    ''' </summary>
    Public Sub PrintBooks(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Versión electrónica del libro impresto debe indicarse la versión en paréntesis inmediatamente después del título dentro del período del titulo del elemento.")
    End Sub
    Public Sub URL(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("La URL para libros electrónicos debe vincular directamente al libro.")
    End Sub
    ''' <summary>
    ''' NoDOIforArticle closes the reference group. Its literal contains quoted words followed by a
    ''' colon and a space, and these are typed as written.
    ''' </summary>
    Public Sub NoDOIforArticle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Cuando no fecha está disponible para artículos de diario, revista, o periódico obtenido electrónicamente la URL para el diario, revista o periódico debe usarse en lugar del fecha precedido de las palabras 'Obtenido de: '.")
    End Sub
    ''' <summary>
    ''' Unlike the handlers above, this one and the two after it create no comment. The remark
    ''' is typed straight into the document at the insertion point. If text is selected, Word
    ''' may overwrite it, depending on its typing-replaces-selection option.
    ''' </summary>
    Public Sub PleaseRereadAssignmentInstructions(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' With no selection, the text is inserted at the caret and the caret ends just after it.
        ' Pressing twice therefore puts two copies back to back with nothing between them, and no
        ' comment records either insertion.
        applicationObject.Selection.TypeText("Por favor vuelva a leer las instrucciones para esta asignación. Ha hecho varios errores que pueden corregirse fácilmente siguiendo las instrucciones más estrechamente.")
    End Sub
    ''' <summary>
    ''' GrammaticalDisruption also types straight into the document. The remark speaks of the
    ''' document as a whole, so placing the caret at the start or end of the paper keeps it apart
    ''' from the student's sentences.
    ''' </summary>
    Public Sub GrammaticalDisruption(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The line continuation joins two literals into one string. The leading space in the
        ' second literal keeps "este" and "documento" apart in the typed text.
        applicationObject.Selection.TypeText("Uso incorrecto de los signos de puntuación, gramática y ortografía en este" + _
                                    " documento hace difícil entender cómo las frases están relacionadas e interrumpen la claridad del trabajo de investigación. Tenga en cuenta que palabras de transición también ayudan a contribuir al flujo de un trabajo de investigación, por lo que se considera suave en lugar de entrecortado. Para trabajos futuros, asegúrese de usar recursos como corrector ortográfico, comentarios de los compañeros y escribir varios borradores de su trabajo de investigación para evitar esos errores simples pero pertinentes en su escritura.")
    End Sub
    ''' <summary>
    ''' PaperLongandWordy's literal starts with no leading space or paragraph mark. If the caret
    ''' sits right after a word, the first word of the remark joins that word, so the teacher
    ''' positions the caret on an empty line first.
    ''' </summary>
    Public Sub PaperLongandWordy(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.TypeText("Su trabajo de investigación es demasiado ampuloso, repetitivo o innecesariamente largo. Un trabajo debe ser capaz de transmitir eficazmente información e ideas sin elaboración excesiva. Un buen trabajo de investigación es conciso y no aburre al lector repitiendo detalles en todas las secciones del documento o acercandose de demasiados temas al mismo tiempo o en un trabajo de investigación.")
    End Sub
End Class
