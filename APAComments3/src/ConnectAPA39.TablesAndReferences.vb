' Adds fixed reviewer feedback to the open Word document: each public Sub is a ribbon button
' callback that attaches a new comment to the current selection and types one canned sentence into
' it. The sentences cover tables, abbreviations, and the format and ordering of a reference list.
' Every handler follows the same two-step order, Comments.Add on the selection's range and then
' TypeText, through the applicationObject field of the partial class. The handlers keep no state
' between clicks, so pressing a button twice adds two identical comments.
Option Strict Off
Option Explicit On

Imports Extensibility
Imports Microsoft.Office.Core
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports Word = Microsoft.Office.Interop.Word

Partial Public Class ConnectAPA39
    Implements Extensibility.IDTExtensibility2
    Implements Microsoft.Office.Core.IRibbonExtensibility
    Implements CustomComments.IComments

    ''' <summary>
    ''' Used for Table Formatting
    ''' </summary>
    Public Sub TablesFormat(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' Comments.Add anchors a new comment to the selection's range, which may be just the
        ' insertion point. Word then moves the selection into the new comment's empty text. This
        ' call must come first: typing before it, while text is selected, could overwrite the
        ' author's selected words instead of writing into a comment.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Selection is read again here instead of being reused from the line above, because after
        ' Comments.Add it points inside the comment. The string goes in as plain text in the
        ' comment's own style.
        applicationObject.Selection.TypeText("All tables should have the same format throughout the paper.")

    End Sub

    ''' <summary>
    ''' Same pattern as TablesFormat with a different message. A ribbon button's onAction callback
    ''' needs this Sub(IRibbonControl) shape, so new feedback buttons should copy it exactly.
    ''' </summary>
    Public Sub TableDesign(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' No error handling surrounds the calls. If Comments.Add throws, for example where Word
        ' cannot place a comment, TypeText never runs and the error returns to the ribbon caller.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The double space between the two sentences is kept, because TypeText inserts the string
        ' character for character.
        applicationObject.Selection.TypeText("The table should contain a limited amount of information and focus on only what is necessary and relevant to the primary purpose.  A table should have a clear and intelligent design that is organized rationally.")
    End Sub

    Public Sub TableTitles(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Nothing is read from the document, such as the existing table title, before the comment
        ' is added. The message is the same wherever the cursor is.
        applicationObject.Selection.TypeText("Table titles should be direct and concise with a balance between wordiness and vagueness.")
    End Sub

    Public Sub TableHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The handler does not check that the selection lies inside a table, so this table message
        ' can be attached to any text.
        applicationObject.Selection.TypeText("Headings within the table provide clarity and establish how the format is structured.")
    End Sub

    Public Sub TableDecimals(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The trailing space after the period becomes the last character of the comment.
        applicationObject.Selection.TypeText("Be consistent with decimal values within the table. ")
    End Sub
    Public Sub TooComplicated(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' One TypeText call carries the whole message. Splitting it over several calls would still
        ' fill the same comment, since each call continues from where the last one left the
        ' insertion point.
        applicationObject.Selection.TypeText("The way you are presenting this concept or data is too complicated or confusing for your readers. Consider separating your data/points into multiple tables or graphs and presenting in combination with text to increase clarity and readability.")
    End Sub
    Public Sub PresentasText(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' PresentasText, PresentasGraph and PresentasTable share one sentence that differs only in
        ' the target form, so a wording change usually has to be made in all three.
        applicationObject.Selection.TypeText("By presenting this section as text, you may significantly increase its clarity or readability for your audience.")
    End Sub
    Public Sub PresentasGraph(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Identical to PresentasText except for the word graph.
        applicationObject.Selection.TypeText("By presenting this section as a graph, you may significantly increase its clarity or readability for your audience.")
    End Sub
    Public Sub PresentasTable(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Identical to PresentasText except for the word table.
        applicationObject.Selection.TypeText("By presenting this section as a table, you may significantly increase its clarity or readability for your audience.")
    End Sub
    ''' <summary>
    ''' Used for Abbreviations
    ''' </summary>
    Public Sub GeneralUse(ByVal control As Microsoft.Office.Core.IRibbonControl)

        ' The chapter, section and page reference in parentheses is part of the literal. No lookup
        ' produces it, so a renumbered section means editing the string by hand.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using an unfamiliar abbreviation for the first time, write out the full word and follow it with the abbreviation in parentheses. Then use only the abbreviation in all successive contexts (Chapter 4, 4.23, p. 107).")
    End Sub

    Public Sub CommonAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Because the comment is anchored to the selection, selecting the abbreviation itself
        ' before clicking ties this feedback to that word.
        applicationObject.Selection.TypeText("Abbreviations must fully be explained with the exception of those that are found as words in the dictionary (Chapter 4, 4.24, pp. 107-108).")

    End Sub

    Public Sub AbbBeginningaSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The parentheses, semicolon and hyphenated example are typed exactly as written. The
        ' typed text carries no formatting beyond what the comment style applies.
        applicationObject.Selection.TypeText("When beginning a sentence, always use the written form (as opposed to an abbreviated form) of a word. When writing out the written word of the abbreviation at the beginning of a sentence the first letter should be capitalized in every part of the replacing word (e.g., S-Adenosyl); (Chapter 4, 4.30, p. 111).")

    End Sub

    Public Sub LatinAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The message argues against Latin abbreviations in running text, but the handler does not
        ' inspect the selected words to confirm one is present.
        applicationObject.Selection.TypeText("Latin abbreviations are acceptable for use within parenthetical notation in a paper, but in text, Latin abbreviations should not be used and should be effectively written out so as not to take away from the professional manner of the writing (Chapter 4, 4.26, p. 108).")

    End Sub

    Public Sub AbbPlural(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The message asks for an S "not in italics", but TypeText applies no character formatting
        ' either way. None of these messages can show italics or plain type as an example.
        applicationObject.Selection.TypeText("When using the plural form of an abbreviation, do not use an apostrophe; only add an S (not in italics) to the end of the abbreviation (Chapter 4, 4.29, p. 110).")

    End Sub

    Public Sub OverUnderUse(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Like the other abbreviation handlers, the message ends with its section and page
        ' reference in parentheses.
        applicationObject.Selection.TypeText("Avoid overuse or underuse of abbreviations (Chapter 4, 4.22, pp. 106-107).")

    End Sub

    Public Sub ScientificUnitofMeasurement(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The semicolon splits the message into the two cases, a unit after a number and a unit
        ' standing alone; both are typed as one sentence.
        applicationObject.Selection.TypeText("If a scientific unit of measurement is used following a numerical value, then abbreviations and symbols can be used; otherwise the units of measurements should be written out (Chapter 4, 4.27, pp. 108-109).")

    End Sub

    Public Sub CommonJournalAbbreviations(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Last of the abbreviation messages; the reference-list handlers follow.
        applicationObject.Selection.TypeText("The best rule of thumb is to assume that the reader is not familiar with the abbreviation and to write the word out the first time it appears, regardless of what scientific journal recognizes it (Chapter 4, 4.25, p. 108).")

    End Sub

    ''' <summary>
    ''' Used for References 
    ''' </summary>
    Public Sub RefNewPage(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The reference handlers use the same Comments.Add then TypeText order, so the ordering
        ' and failure notes on TablesFormat and TableDesign apply to each of them.
        applicationObject.Selection.TypeText("The reference page should start on a separate page (Chapter 2, 2.11, p. 37).")
    End Sub

    Public Sub HeadingFormat(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This message has two sentences and, unlike most of its neighbours, no section reference.
        applicationObject.Selection.TypeText("The reference page heading should be in non-bold regular font. It is not considered in the levels of headings for the paper.")


    End Sub
    Public Sub RefHeading(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Single quotes inside a double-quoted VB string are ordinary characters, not comment
        ' markers, so 'References' and 'Reference' reach the comment with their quotes.
        applicationObject.Selection.TypeText("The reference page heading should be either 'References' or 'Reference' (when there is only one) (Chapter 2, 2.11, p. 37).")


    End Sub
    Public Sub HangingIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The message names the hanging indent; the handler does not read or change the
        ' paragraph's indentation.
        applicationObject.Selection.TypeText("The reference page should be in hanging indent format (Chapter 2, 2.11, p. 37).")


    End Sub
    Public Sub RefDoubleSpace(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Feedback only. Line spacing in the document is left untouched.
        applicationObject.Selection.TypeText("The reference page should be double-spaced (Chapter 6, p. 180).")

    End Sub
    Public Sub RefReferenceMismatch(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The message asserts that a citation is missing, yet nothing here searches the document
        ' for citations. It relies on the reviewer having checked.
        applicationObject.Selection.TypeText("This reference does not have a corresponding citation in your paper. This may be due to oversight or you may have not included all of the authors in the citation or reference listing.")
    End Sub
    Public Sub RefReferenceDetails(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This message sets no numeric limit on the number of references and performs no count.
        applicationObject.Selection.TypeText("The references should be sufficient to back up the research but do not need to be tedious and unnecessarily lengthy (Chapter 2, 2.11, p. 37).")
    End Sub

    Public Sub ExPeriodical(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The sample reference is typed in plain text, so the italics the message describes do not
        ' appear in the sample itself.
        applicationObject.Selection.TypeText("An example of a typical reference of a periodical is as follows: Andrew, B. C. (2009). A study of child learning styles. Children Science Quarterly, 2(3), 120-142. The author surname and initials appear first followed by the year of publication in parentheses; the article title appears second; the journal name appears third in italics followed by volume number also in italics; the issue number follows in parentheses; and page numbers at the end (Chapter 6, 6.27-6.30, pp. 184-186).")


    End Sub
    Public Sub ExBooks(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' 'Retrieved from' is quoted with single quotes inside the literal and reaches the comment
        ' unchanged, as does the lowercase doi.
        applicationObject.Selection.TypeText("All books should be referenced with author name and year first and title of the work in italics following surname and year (e.g., Smith, S. S. (2000). Child learning styles.). Location and publisher, 'Retrieved from' and a URL, or doi should follow the book title if applicable depending on availability. In the case of multiple editions replace the author name with the editor name and follow editor surname and initials with Ed. In parentheses (e.g., Samuel, S. S. (Ed.). (2003). Child learning styles.) (Chapter 7, 7.02, pp. 202-205).")


    End Sub
    Public Sub ExReports(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The embedded example, from author through publisher, is one literal with the closing
        ' section reference after it.
        applicationObject.Selection.TypeText("In general, technical and research reports should be formatted as a book containing; author surname and year, title of the work, assigned number, location and publisher (e.g., Smith, S. S. (2000). Child learning styles (Contract No. 325). Washington, DC: SelneTra Publishing Inc.) (Chapter 7, 7.03, pp. 205-206).")


    End Sub
    Public Sub ExMeetingsandSymposia(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The message covers two cases, book proceedings and proceedings in a regular publication,
        ' in one fixed text.
        applicationObject.Selection.TypeText("Meetings and Symposia should be referenced in book or periodical format. If the proceedings are from a book then format the reference as a book, if the proceedings are part of a regular publication then it should be referenced in periodical format (Chapter 7, 7.04, pp. 206-207).")


    End Sub
    Public Sub ExUnpublishedSources(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The sample ends with its own period inside the parentheses before the section reference,
        ' exactly as typed.
        applicationObject.Selection.TypeText("Unpublished sources should be referenced with author surname and year, title of work in italics, and note stating unpublished paper (e.g., Smith, S. S. (2000). Child learning styles. Unpublished paper.) or other applicable statements (Chapter 7, 7.09, pp. 211-212).")


    End Sub
    Public Sub RefGreatReferencePage(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Positive feedback uses the same mechanism, so it also appears as a comment anchored to
        ' the selection rather than as inline text.
        applicationObject.Selection.TypeText("Great reference page!")


    End Sub
    ''' <summary>
    ''' Same Author Same Year
    ''' </summary>
    Public Sub Alphabetical(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The two trailing spaces end up at the end of the comment text.
        applicationObject.Selection.TypeText("The order of the reference page should be alphabetical by last name, letter by letter.  ")


    End Sub

    Public Sub SameAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' SameAuthor, SameAuthorwithCoauthors and SameAuthorsSameYear give separate ordering
        ' rules. Each is its own button, and none inspects the selected entries.
        applicationObject.Selection.TypeText("If there are multiple works by the same author(s), then order by year from earliest to latest (Chapter 6, 6.23, p. 182).")


    End Sub

    Public Sub SameAuthorwithCoauthors(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' A trailing space also ends this literal.
        applicationObject.Selection.TypeText("Entries with one author should come before entries with that same author and multiple other authors (Chapter 6, 6.23, p. 182). ")


    End Sub

    Public Sub SameAuthorsSameYear(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The message covers both the title-word rule and the series exception in one comment.
        applicationObject.Selection.TypeText("Works published in the same year by the same authors are arranged alphabetically by the first significant word in the title. If the works are a part of a series they are arranged in the order of the series (Chapter 6, 6.23, p. 182).")


    End Sub

    Public Sub RefNoAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This rule about works with no author is independent of RefNoAuthor's name. The handler
        ' only types this fixed sentence.
        applicationObject.Selection.TypeText("Works with no author should be alphabetized by the first significant word in the title (Chapter 6, 6.23, p. 183).")


    End Sub

    Public Sub OrganizationAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' OrganizationAuthor and RefOrganizationAuthor are separate handlers with different
        ' messages. This one covers placement in the list; the other covers how the name is
        ' written.
        applicationObject.Selection.TypeText("Work with an organization listed as the author should be placed in alphabetical order by the first significant word in the organization name (Chapter 6, 6.23, p. 183).")


    End Sub

    Public Sub RefSourceInappropriate(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Short general verdict with no section reference, for use wherever the reviewer selects.
        applicationObject.Selection.TypeText("This source is not appropriate for this paper.")
    End Sub

    Public Sub RefPunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Points to a whole chapter of examples rather than a single section and page.
        applicationObject.Selection.TypeText("Appropriate punctuation is missing in this reference; see examples in Chapter 7 for specific clarification on reference form.")

    End Sub

    Public Sub RefIssueNumber(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The parenthetical "(i.e., each issue begins at 1)" is part of the message, not a code
        ' comment.
        applicationObject.Selection.TypeText("Issue number is only required for journals that are paginated by issue (i.e., each issue begins at 1) (Chapter 7, 7.01, p. 199).")


    End Sub

    Public Sub RefUseBrackets(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Square brackets are literal characters in a VB string and are typed into the comment as
        ' shown.
        applicationObject.Selection.TypeText("For special issues, special sections, abstracts, monographs, and editorials follow the title with brackets indicating the type of source (i.e., [Special Issue], [Special section], [Abstract], [Monograph], or [Editorial]) (Chapter 7, 7.01, pp. 201-202).")


    End Sub

    Public Sub RefAuthorName(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Describes the name order only; the selected name is not parsed or checked.
        applicationObject.Selection.TypeText("The surname of the author should appear first followed by the first and middle initial (Chapter 6, 6.27, p. 184).")


    End Sub
    Public Sub RefMultipleAuthors(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The limit of seven in this message pairs with RefMorethanSevenAuthors, which covers more
        ' than seven. Neither handler counts the authors in the selection.
        applicationObject.Selection.TypeText("List all authors in the reference up until and including seven authors (Chapter 6, 6.27, p. 184).")


    End Sub
    Public Sub RefMorethanSevenAuthors(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The apostrophe in "author's" sits inside the double-quoted literal, so it does not start
        ' a VB comment. The spaced ellipsis is typed exactly as written.
        applicationObject.Selection.TypeText("For more than seven authors, list the first six names followed by three ellipses ( . . . ) and the last author's name (Chapter 6, 6.27, p. 184; Chapter 7, Example 2).")


    End Sub
    Public Sub RefAuthorContribution(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Like every handler here, this one adds its text without reading the control argument's
        ' identity, so each button must be wired to its own Sub.
        applicationObject.Selection.TypeText("Do not alphabetize authors within the same references. Authors are ordered based on their contribution to the piece.")
    End Sub

    Public Sub RefAmpersandnotAnd(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' 'and' is wrapped in single quotes inside the literal and appears with them in the
        ' comment.
        applicationObject.Selection.TypeText("Do not use 'and' between authors. Use an ampersand before the last author named (Chapter 6, p. 182; Chapter 7 gives specific samples).")
    End Sub

    Public Sub RefSpacebetweenAuthorInitals(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The message describes spacing between initials but does not alter the selected text; any
        ' correction is left to the author.
        applicationObject.Selection.TypeText("There should be a space between the period after the author's first name initial and the author's middle initial.")
    End Sub

    Public Sub RefOrganizationAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Last handler in the class; it follows the same two-call order as all the others above.
        applicationObject.Selection.TypeText("When an organization is the author, be sure to include the full name of the organization followed by a period prior to the publication date (Chapter 6, 6.27, p. 184).")
    End Sub


End Class
