' Supplies ribbon button handlers that each drop a fixed style note into the document as a comment
' on whatever the user has selected. Every handler follows the same two steps: it adds a comment
' anchored to the current selection's range through applicationObject, then calls TypeText on the
' selection, so the note lands wherever the selection sits once the comment exists, which in Word
' is inside the new comment. The handlers share no state besides applicationObject, so they can
' run in any order, and each click adds one new comment rather than editing an earlier one. The
' notes are grouped by #Region into headings, paper format, seriation, capitalization, italics,
' number use and data displays, and each topic has its own handler and literal.
Option Strict Off
Option Explicit On

Imports System
Imports Microsoft.Office.Core
Imports Extensibility
Imports System.Runtime.InteropServices

Partial Public Class ConnectAPA39

    Implements Extensibility.IDTExtensibility2
    Implements Microsoft.Office.Core.IRibbonExtensibility
    Implements CustomComments.IComments


#Region "Setup and Initialize Variables"
#End Region

#Region "Thesis Assistant Ribbon"
#Region "8th Edition Assistant Functions"

#Region "Headings"
    ''' <summary>
    ''' Template for every handler in this class: a Public Sub taking an IRibbonControl, which is
    ''' the signature Office uses for a ribbon button's onAction callback on a class implementing
    ''' IRibbonExtensibility. The note chosen depends only on which Sub runs.
    ''' </summary>
    Public Sub UseHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Passing Selection.Range makes the comment span the highlighted words; with a collapsed
        ' selection (a bare insertion point) the comment anchors at that point instead. The add
        ' must come first, because TypeText writes at the selection and only after the add does
        ' the selection sit inside the new comment; swapping the two lines would type the note
        ' into the body text, where it can overwrite the selected words.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The literal becomes the comment's text verbatim; the parenthetical chapter, section and
        ' page references are part of that literal and are not looked up anywhere.
        applicationObject.Selection.TypeText("Use section headings and subheadings to guide the reader.")
    End Sub
    Public Sub HeadingLevels(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use level of heading to communicate the relationship of passages to one another.")
    End Sub
    ''' <summary>
    ''' Level1 through Level5 differ only in their literals, each describing one heading level's
    ''' alignment, weight, italics and case. Since every level is its own button and its own string,
    ''' editing one level's wording leaves the other levels untouched.
    ''' </summary>
    Public Sub Level1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Level 1 headings are centered, in bold print, and in 'Title Case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1 and Figure 2.1).")
    End Sub
    Public Sub Level2(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Level 2 headings are flush left, in bold print, and in 'Title Case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1. and Figure 2.1).")
    End Sub
    Public Sub Level3(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' From Level 3 on, the note adds that the paragraph text runs on from the heading line.
        ' That sentence is repeated word for word in Level4 and Level5, so a wording change has to
        ' be made in all three strings to keep them matching.
        applicationObject.Selection.TypeText("Level 3 headings are indented, in bold print, and in 'Sentence case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1 and Figure 2.1). The first sentence of the paragraph starts on the same line as the heading.")
    End Sub
    Public Sub Level4(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Level 4 headings are indented, in bold print, italics, and in 'Sentence case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1). The first sentence of the paragraph starts on the same line as the heading.")
    End Sub
    Public Sub Level5(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Level 5 headings are indented, NOT BOLD, italics, and in 'Sentence case' (Chapter 3, 3.03, pp. 62-63; see Table 3.1). The first sentence of the paragraph starts on the same line as the heading.")
    End Sub
    ''' <summary>
    ''' Last of the heading handlers; like the others it creates a separate comment, so using
    ''' several heading buttons on one selection stacks several comments on it.
    ''' </summary>
    Public Sub NoNumbersandLetters(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Headings should not be labeled with numbers or letters (Chapter 3, 3.03, pp. 62-63).")
    End Sub
#End Region

#Region "Formatting Paper"
    ''' <summary>
    ''' Formatting Paper handlers use the same add-then-type sequence as the heading handlers; only
    ''' the typed sentence differs.
    ''' </summary>
    Public Sub TimesNewRoman(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The preferred font for APA papers is 12-pt Times New Roman (Chapter 8, 8.03, p. 228).")
    End Sub
    Public Sub Spacing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Both sentences go out in a single TypeText call, so they form one comment rather than
        ' two.
        applicationObject.Selection.TypeText("Single spacing is required after commas, colons, semicolons, and periods when used for initials and in references. Two spaces should follow the end of all punctuation-ending sentences within the text (Chapter 4, 4.01, p. 87).")
    End Sub
    Public Sub DoubleSpace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("All lines of the paper should be double-spaced. This includes the elimination of any extra spacing before or after the paragraph (Chapter 8, 8.03, p. 229).")
    End Sub
    Public Sub FormatParagraphs(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Paragraphs should be indented five to seven spaces (about 1/2 inch) except for abstracts, block quotations, titles and headings, table titles and notes, and figure captions (Chapter 8, 8.03, p. 229).")
    End Sub
    Public Sub Margins(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("APA style papers have one-inch margins (Chapter 8, 8.03, p. 228).")
    End Sub
    Public Sub LeftJustify(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Unlike its neighbours, this note carries no chapter or page reference, only the
        ' instruction itself.
        applicationObject.Selection.TypeText("Left align in this text.")
    End Sub
#End Region

#Region "Numbers"
    Public Sub ImproperSeriation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The example '(a)' uses straight single quotes inside a double-quoted literal; VB treats
        ' them as ordinary characters, so no escaping is needed. Only a double quote inside the
        ' text would have to be written twice.
        applicationObject.Selection.TypeText("Improper seriation. If a series of notes are to be inserted in a paper and are not ordinal then the series should be indicated by bullet points within the paper and not by numbers. A series can also be noted within a sentence through the use of a lowercase letter of the alphabet in parentheses, for example '(a)' (Chapter 3, 3.04, pp. 63-65).")
    End Sub
#End Region

#Region "Capitalization"
#Region "Titles/Heading"
    ''' <summary>
    ''' Capitalization handlers, nested in their own regions; they follow the same two-step pattern
    ''' and each cites its own section.
    ''' </summary>
    Public Sub ProperNounsTradeNames(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Capitalization is required for major words in proper nouns and trade names (Chapter 4, 4.16 p. 102).")
    End Sub
    Public Sub TitlesandHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Capitalization is required in major words of titles and headings (Chapter 4, 4.15, p. 101).")
    End Sub
    Public Sub VariablesFactorsandEffects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Factors are to be capitalized on their own, while variables and effects only when a
        ' multiplication sign follows; both cases are stated in this one comment.
        applicationObject.Selection.TypeText("Capitalize the names of factors; also capitalize variables and effects when followed by multiplication signs (Chapter 4, 4.20, p. 104).")
    End Sub
    Public Sub TestsandMeasures(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Capitalize titles of tests/measurement tools (Chapter 4, 4.18, p. 103).")
    End Sub
#End Region

#End Region

#Region "Italics"
    ''' <summary>
    ''' Italics handlers overlap in topic: BookTitles and Periodicals each restate part of this note
    ''' on their own, so a change to the titles guidance may need repeating in those literals.
    ''' </summary>
    Public Sub TitlesinText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Italics are necessary in the use of titles of books and periodicals within the text (Chapter 4, 4.21, pp. 104-105).")
    End Sub
    Public Sub SpecificWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Italics are necessary when referring to a specific word or slang within the text (Chapter 4, 4.21, p. 105).")
    End Sub
    Public Sub Periodicals(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Italics are necessary when referencing a periodical or a periodical volume number (Chapter 4, 4.21, p. 105).")
    End Sub
    Public Sub BookTitles(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Italics are necessary when referencing book titles (Chapter 4, 4.21, p. 104).")
    End Sub
#End Region

#Region "Spell Out Numbers"
    Public Sub ZeroToNine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This literal and ZeroTo100's contain typographic quotes rather than straight ones. They
        ' are typed through unchanged, so the source file's encoding must preserve them, or the
        ' comment will show substitute characters.
        applicationObject.Selection.TypeText("Spell out all single-digit numbers from zero to nine (e.g., ‘two’ instead of ‘2’).")
    End Sub
    Public Sub TenorAbove(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Here the reference sits after the final period rather than before it as in most notes;
        ' TypeText reproduces the punctuation exactly as written.
        applicationObject.Selection.TypeText("When a number(s) is 10 or above in a paper, then the numeral(s) are typically expressed as a numeral (e.g., 10). (Chapter 4, 4.31, pp. 111-112)")
    End Sub
    Public Sub ZeroTo100(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Spell out whole numbers (e.g., ‘one or twenty’ instead of ‘1 or 20’) from zero to one hundred.")
    End Sub
    Public Sub BeginningaSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Covers numbers that begin a sentence and those that begin a title or heading, both in
        ' one comment.
        applicationObject.Selection.TypeText("The word format of a number (e.g., 'Ten' instead of '10') should be used with any numbers that begin a sentence or title/heading (Chapter 4, 4.32, p. 112).")
    End Sub

#End Region

#Region "Number Expression"
    ''' <summary>
    ''' Number Expression handlers each give one case where a numeral is kept, with a short example
    ''' inside the literal (16%, 10mg, 20 years).
    ''' </summary>
    Public Sub MathematicalExpression(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When a number is cited in statistical/mathematical format as a percentage or a fraction, it should be expressed as a numeral (e.g., 16%) (Chapter 4, 4.31, pp. 111-112).")
    End Sub
    Public Sub MeasurementExpression(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When a number is stated directly before a unit of measurement it should be expressed as a numeral (e.g., 10mg) (Chapter 4, 4.31, pp. 111-112).")
    End Sub
    Public Sub TimeDateandAge(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When a number is expressed as a time, date, or age then it should be written as a numeral (e.g., 20 years) (Chapter 4, 4.31, pp. 111-112).")
    End Sub
#End Region

#Region "Plurality"
    Public Sub PluralNoApostrophe(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The example pairs a numeral plural (50s) with a spelled-out one (sixties) so one comment
        ' shows both forms without apostrophes.
        applicationObject.Selection.TypeText("Whenever numbers are written in plural form they should not contain an apostrophe (e.g., 50s, sixties) (Chapter 4, 4.38, p. 114).")
    End Sub
#End Region

#Region "Expression of Special Cases"
    ''' <summary>
    ''' Special-case handlers share the pattern above; each literal names its own section within
    ''' Chapter 4.
    ''' </summary>
    Public Sub CommaUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Commas should be inserted for every three digits in a number unless commas do not commonly break up the number, such as in the instance of page numbers, temperature, serial numbers, etc. (Chapter 4, 4.37, p. 114).")
    End Sub
    Public Sub RomanNumerals(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Two sentences in one comment: the first keeps Roman numerals where they are customary,
        ' the second prefers Arabic numerals for seriation.
        applicationObject.Selection.TypeText("If it is the norm to use Roman Numerals within a specific frame (e.g., Super Bowl), then it is best to not change to Arabic Numerals. If, however, it is an instance of seriation used throughout the paper, then Arabic Numerals are more commonly used (Chapter 4, 4.36, p. 114).")
    End Sub
    Public Sub Decimals(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Decimals should have a zero before the decimal point if the number is less than one (Chapter 4, 4.35, pp. 113-114).")
    End Sub
    Public Sub CommonandAcceptedNumbers(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When expressing common fractions and commonly recognized numbers write out the number as a word (e.g., one sixth, or Ten Commandments) (Chapter 4, 4.32, p. 112).")
    End Sub
    Public Sub OrdinalandCardinal(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Ordinal numbers should be treated the same as cardinal numbers (e.g., ordinal - sixth grade, cardinal- six grades) (Chapter 4, 4.34, p. 113).")
    End Sub
#End Region

#Region "Data displays"

#Region "Data Displays Purpose"
    Public Sub DataDisplaysPurpose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Data display notes from here on carry no chapter references, and several literals end
        ' with a trailing space, which TypeText types into the comment as is.
        applicationObject.Selection.TypeText("Data displays are important to organize the material and relay the information to the reader, are mathematically efficient, and can lighten up an overwhelming amount of text heavy information in a manuscript by providing visual stimulation. ")
    End Sub
#End Region

#Region "Tables Efficiency"
    Public Sub TablesEfficiency(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Lists three design goals in a single sentence: organized, one primary purpose, and
        ' reusable across kinds of data.
        applicationObject.Selection.TypeText("To efficiently prepare a data display, make sure the design is organized, fulfills a primary purpose, and is flexible for use with different kinds of data. ")
    End Sub
#End Region

#Region "Too Many Tables"
    Public Sub TablesOverUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The apostrophe in Don’t is a typographic one; like the quotes in the Spell Out Numbers
        ' notes, it passes straight into the comment and depends on the file encoding.
        applicationObject.Selection.TypeText("Don’t overuse graphs and tables within your paper because it will disrupt the flow and layout of the paper.")
    End Sub
#End Region

#Region "Number and Obtaining Permission Tables/Figures"
    Public Sub TablesFiguresNumbering(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The second sentence here is the entire text of TablesFiguresPermission, so one click on
        ' this button gives both points in one comment. Edits to the permission wording have to be
        ' made in both literals to keep them alike.
        applicationObject.Selection.TypeText("Arabic numerals should be used to number tables and figures in the order that they appear. Any reproduced data tables, figures, or displays must first have written permission from the copyright holder and then must cite proper credit within the table caption.")
    End Sub
    Public Sub TablesFiguresPermission(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Stand-alone version of the permission rule, for when numbering is not at issue.
        applicationObject.Selection.TypeText("Any reproduced data tables, figures, or displays must first have written permission from the copyright holder and then must cite proper credit within the table caption.")
    End Sub
#End Region

#Region "Summary of Figures"
    Public Sub FigureUse(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Summary, design, guideline and consistency notes for figures each sit in their own
        ' region with one handler apiece.
        applicationObject.Selection.TypeText("A figure within the text of a paper should provide necessary information and add to, without repeating, what is already stated in the text. ")
    End Sub
#End Region

#Region "Design Summary of Figures"
    Public Sub FigureDesign(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Defines both terms inside the note: the legend explains icons within the figure, and the
        ' caption sits outside and below it.
        applicationObject.Selection.TypeText("A figure should contain both a legend (discussion of icons within the figure) and a caption (discussion of figure outside of and below the figure). ")
    End Sub
#End Region

#Region "Guildline Figures"
    Public Sub FigureStandALone(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The second sentence duplicates Figureconsistency's text exactly; keep the two literals
        ' in step when editing either.
        applicationObject.Selection.TypeText("Although discussed and referenced in the text, a figure should be able to stand alone without having read the text. Figures that are related and express similar priority in the text should be consistent in the amount of space that is used for each of them.")
    End Sub
#End Region

#Region "Figure Consistency"
    Public Sub Figureconsistency(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Shorter form of the consistency rule also typed by FigureStandALone.
        applicationObject.Selection.TypeText("Figures that are related and express similar priority in the text should be consistent in the amount of space that is used for each of them.")
    End Sub
#End Region

#Region "Using Relevant Text in Tables"
    Public Sub TablesText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Four sentences in one comment, including TablesCombine's sentence without its trailing
        ' space, so the combine advice appears whichever of the two buttons is used.
        applicationObject.Selection.TypeText("Important highlights of tables should be mentioned in text and the reader should be directed to specific and important information. However, the table itself should not be a repeat of what the text has already explained. If two tables repeat the same data it is best to combine these tables into one. All tables should have the same format throughout the paper.")

    End Sub
#End Region

#Region " If two tables repeat the same data, combine"
    ''' <summary>
    ''' Last handler in the class; same add-then-type sequence, producing a single one-sentence
    ''' comment.
    ''' </summary>
    Public Sub TablesCombine(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If two tables repeat the same data it is best to combine these tables into one. ")
    End Sub
#End Region
#End Region
#End Region
#End Region

End Class
