Imports System
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports System.Reflection
Imports Microsoft.Office.Interop.Word
Imports CustomComments
Imports System.Drawing


Partial Public Class ConnectAPA39 : Implements Extensibility.IDTExtensibility2, Microsoft.Office.Core.IRibbonExtensibility, CustomComments.IComments

#Region "Paper Type 5 - Section: GG"

#Region "Topic and Paragraph Structure"

    ''' <summary>
    ''' Every handler below follows the same two steps: anchor a comment to the current selection,
    ''' then type the advice into it. The ribbon calls these subs by name through onAction and
    ''' passes the clicked control, which none of them reads. If Add throws, for example where Word
    ''' allows no comment, the sub stops before TypeText and nothing is typed.
    ''' </summary>
    Sub ParagraphTooShort(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Paragraph too short. Avoid using short paragraphs (i.e., less than four sentences). Reserve the use of short paragraphs for introductions, conclusions, and lists.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Comments.Add moves the selection into the new comment, so this text lands in the comment
        ' and not in the paper. Keep this call after Add; if it ran first, it would type over the
        ' student text the grader had selected.
        applicationObject.Selection.TypeText("Avoid short paragraphs (i.e., less than four sentences). Reserve the use of short paragraphs for introductions, conclusions, and lists.")
    End Sub
    Sub OffFocus(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'This part of the paper seems to be off focus.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This part of the paper isn’t clearly related to your stated topic. Revise or remove this section to increase the clarity and strength of the text.")
    End Sub
    Sub StateEarlier(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'To Keep clear to the reader state in the earlier text 'the name of a test'/'the name of a supplier'
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This should be introduced earlier in the paper.")
    End Sub
    Sub StateLater(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'To keep clear to the reader introduce the--- later in the paper
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' TypeText inserts the string exactly, so the trailing space ends up in the comment too.
        ' The same holds for the advice in CitationNOFirstNames and Required.
        applicationObject.Selection.TypeText("This should be introduced later in the paper. ")
    End Sub
    Sub VarySentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Vary sentence structure and length; doing so makes it easier for the reader to follow your points.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Using the same sentence structure over and over throughout a paper makes it a chore to read and can weaken the effectiveness of the text.")
    End Sub
    Sub VaryVocabulary(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Frequent repetition of similar words weakens prose and discourages people from reading to the end of an essay.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Frequent repetition of similar words weakens prose and discourages people from reading to the end of an essay. Use a wider variety of words to effectively convey intent and increase the readability of the text.")
    End Sub
    Sub ConnectionUnclear(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'The connection between these ideas seems unclear.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The connection between these ideas is unclear.")
    End Sub
    Sub MoreDetail(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Add additional detail to more fully explain or support this line of thought.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Add additional detail to more fully explain or support this line of thought.")
    End Sub
    Sub MissingTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'This paragraph is missing a topic sentence.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This paragraph is missing a topic sentence")
    End Sub
    Sub RelateTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'This paragraph addresses more than one idea. Each paragraph should deal with one idea.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Each paragraph should address only one idea. The topic sentence and all other sentences within the paragraph should relate and address the same idea.")
    End Sub
    Sub MissingOrganizingSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'This paragraph is missing and organizing/introductory sentence or ortwo.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This paragraph is missing an introductory/organizing sentence or two.")
    End Sub
    Sub SentenceOrder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Add in sentences systematically
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Sentences in a paragraph should be ordered systematically (e.g., compare and contrast, chronological, simple to complex, less important to more important, etc.).")
    End Sub
    Sub CommunicateOrder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Communicate to the reader what fashion the sentences are organized.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Inform the reader of sentence organization with the use of transitional words (e.g., first or more important).")
    End Sub
    Sub EaseIntoDifficult(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Ease into difficult ideas.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Allow the reader to ease into new information and tough subject matter within the paper. Start the paragraph with familiar information and then slowly introduce the detail and unfamiliar information. Always assume the reader is not as familiar with the subject as the writer.")
    End Sub
    ''' <summary>
    ''' Keep the spelling InrodcutoryParagraph. The ribbon matches its onAction callback by this
    ''' exact name, so correcting it here alone would leave the button without a handler.
    ''' </summary>
    Sub InrodcutoryParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Add an organizing paragraph at the beginning of this section.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This section needs an introductory paragraph to help guide the reader. Introduce the key terms of this section to the reader.")
    End Sub
    Sub SupportMainPoints(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Every main point should have direct support from the literature.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Every main point should have direct support from the literature.")
    End Sub
    Sub Revise(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Revise, revise, revise
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This section should be revised further.")
    End Sub

#End Region

#Region "Citing Someone Else’s Work"

    Sub CitationsParenthetical(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Citations, parenthetical
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A common parenthetical citation includes the author surname, followed by the year of publication (e.g., (Martin, 2000)). With a work that has two authors always cite both names every time (Chapter 6, 6.13, pp. 174-176).")
    End Sub

    ''' <summary>
    ''' This covers a single author named in the running text. Works with two or more authors have
    ''' their own buttons starting at TwoAuthors.
    ''' </summary>
    Sub CitationWithinText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Citations within the text
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When citing a single work by a single author with the author named within the text, the year of the work should immediately follow author name in parentheses (e.g., Martin (2004)). An exception is made when the name is used several times consecutively in a paragraph in which case only the first time the author is mentioned in paragraph is the year necessary (6.11). In text citations of an author group are treated the same as a citation of a single author (6.13) (Chapter 6, pp. 174-176).")
    End Sub
    Sub CitationNOFirstNames(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Citations should only contain the authors surname
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Only include the author's surname in a citation unless further identification of the author is necessary for clarity (Chapter 6, pp. 174-176). ")
    End Sub
    ''' <summary>
    ''' TwoAuthors, ThreetoFiveAuthors and SixorMore split works by author count into 2, 3 to 5, and
    ''' 6 and up. Any count above one maps to exactly one button; a four-author work gets
    ''' ThreetoFiveAuthors.
    ''' </summary>
    Sub TwoAuthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Two authors
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For a single work by two authors, cite both authors every time (Chapter 6, 6.12, p. 175).")
    End Sub
    Sub ThreetoFiveAuthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Three to Five authors
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For three to five authors, cite all of the authors the first time the work is mentioned and the primary author followed by 'et al.' for all successive times the work is mentioned. (Chapter 6, 6.12, p. 175).")
    End Sub
    Sub SixorMore(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Six or more authors
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For six or more authors, cite the primary author followed by 'et al.' for the first and all following mentions of the work (Chapter 6, 6.12, p. 175).")
    End Sub
    Sub AndAmpersand(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' use 'and' within the sentence, 'ampersand' with parenthetical citations
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use 'and' to separate author names when mentioned in the text (e.g. ...but Martin and Smith (2006)...), but use an ampersand when multiple authors are in a parenthetical citation (Chapter 6, 6.11-6.13, pp. 174-176).")
    End Sub
    Sub CiteInsidePunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Make sure the in text citation goes inside the ending punctuation.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Be sure to include the citation within the sentence that is being cited, i.e., before the end of sentence punctuation (., ?, or !) (Chapter 6, pp. 174-176).")
    End Sub
    Sub AlphabeticalbySurname(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'order it alphabetically by Authors surname
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Two or more separate citations in the same parentheses should be ordered alphabetically by the first author's surnames (i.e., same order as in the reference list) separated by semicolon(s) (Chapter 6, 6.16, pp. 177-178).")
    End Sub
    Sub SameParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Within the same paragraph, treats dates after first citation
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If you cite the same work a second time in the same paragraph the year does not need to be cited after the name every time it is mentioned in text. It should continue to appear in all parenthetical citations (Chapter 6, 6.11, p. 174).")
    End Sub
    Sub AsCitedIn(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'As Cited In
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Secondary sources should be identified with a citation that indicates 'as cited in' within the parenthetical citation (Chapter 6, 6.17, p. 178).")
    End Sub
    Sub SameSurname(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Authors with the same surname
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Authors with the same surname should also have their initials included in every in-text citation (Chapter 6, 6.14, p. 176).")
    End Sub
    Sub CitationNeeded(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Citation needed
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Citation needed.")
    End Sub
    Sub CitationMismatch(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'citation mismatch
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This citation does not have a corresponding entry on the reference page. This may be due to oversight or you may have not included all of the authors in the citation or reference listing.")
    End Sub
    Sub ClassicalWorks(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'this is a classic it needs "trans. and year of translation" or version "and year of version" used.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Classical works should contain the abbreviation 'trans.' followed by year of translation or the word 'version' and the year of the version used. For religious texts, cite the specific passage followed by the translation (e.g., 1 Peter 1:1 (New American Standard)), (Chapter 6, 6.18, pp. 178-179).")
    End Sub
    Sub UnknownAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Unknown author citing in text
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For a work that has an unknown author or a reference that is legal material cite in text the title and the year (Chapter 6, 6.15, p. 176).")
    End Sub
    Sub AnonymousAuthor(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Anonymous as an author
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If the author is listed as being anonymous, use 'Anonymous' as the author name when cited in text (Chapter 6, 6.15, p. 177).")
    End Sub

#End Region

#Region "Direct Quotations"

    Sub Required(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Quotation marker required
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When quoting another work within the paper include author, year, and page citation or paragraph number.   ")
    End Sub
    Sub PageNumberMissing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Page number
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Page number is missing.")
    End Sub
    Sub AuthorQuotes(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Author with Quotes
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Author is missing.")
    End Sub
    Sub PageParagraphUnavailable(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'No Page or Paragraph Number in quotes
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' A double quote inside a VB string literal has to be written twice (""). The advice texts
        ' use single quotes throughout, so this example shows its quotation marks that way.
        applicationObject.Selection.TypeText("In the instance that you are using an online source(s) that does not provide page or paragraph numbers then the heading in quotes followed by the paragraph number should be included after the author and year (e.g., '(Atwood, 2009, 'This is the Heading,' para. 3).')(Chapter 6, 6.05, p. 172).")
    End Sub
    ''' <summary>
    ''' The split is at 40 words. A 39-word quote gets this advice, while a 40-word quote belongs
    ''' with Morethan40, whose text says 40 or more.
    ''' </summary>
    Sub Fewerthan40(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Quote fewer than 40 words
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A quote fewer than 40 words should be implemented into the text with double quotation marks (Chapter 6, p. 171).")
    End Sub
    ''' <summary>
    ''' Despite the name, this covers exactly 40 words as well. Its citation placement matches
    ''' AfterPunctuation, so a change to one text should be made in both.
    ''' </summary>
    Sub Morethan40(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'quote of 40 or more words: begin quote on new line, indent 1/2 inch, cite after the ending punctuation
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A quote that contains 40 or more words should be displayed as a block (left justified) quotation. Start the quote on its own line, indent the entire quote a half-inch from the left margin, and cite the source (Surname, year, p. #) in parentheses following the quote punctuation (Chapter 6, pp. 170-172).")
    End Sub
    ''' <summary>
    ''' This is the under-40 counterpart of AfterPunctuation: under 40 words the citation goes
    ''' before the closing punctuation, at 40 or more it follows it.
    ''' </summary>
    Sub InsidePunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Inside Punctuation
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For quotes less than 40 words the citation should appear after the quotation mark and before the punctuation (Chapter 6, p. 171).")
    End Sub
    Sub AfterPunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'After Punctuation for block quotes with 40 or more words
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For block quotes cite the source (Surname, year, p. #) in parentheses following the quote punctuation (Chapter 6, pp. 170-172).")
    End Sub
    Sub QuoteChanges(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Quote Changes
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("All direct quotations must be quoted exactly as written in original source with the exception of changing the case of the first letter of the first word quoted to a capital letter (6.06 and 6.07).  All other changes or omissions from the exact original source when quoting must be indicated (6.08). If there is a citation within the original material that you are quoting do not omit the citation from the quote (6.09) (Chapter 6, pp. 172-174).")
    End Sub
    Sub QuotationwithinaQuote(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Quotation within a Quote, Double Quotations outer quote, single quotation marks inside quote.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The example marks here are single quotes on purpose, matching the rule the text states
        ' for a quote within a quote.
        applicationObject.Selection.TypeText("Single quotation marks are used when something is quoted within a quote. The outer-most quotation is indicated by double quote marks and a quote within the quote is indicated by single quote marks (i.e. ' ') (Chapter 4, 4.08, p. 92).")
    End Sub

#End Region

#Region "Levels of Headings"

    ''' <summary>
    ''' The advice is about a section with a lone subheading, not two. The name stays as is because
    ''' the ribbon finds the callback by it.
    ''' </summary>
    Sub TwoSubheadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'Two Subheading
        'If you have only one subsection, Combine this text with that of the superordinate section.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Avoid the use of single subheadings in a section (Chapter 3, 3.02, p. 62).")
    End Sub
    Sub Missing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'missing heading
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Headings help guide the reader. A heading would go well here.")
    End Sub
    Sub NewPage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'This should start a new page
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This heading should start a new page. Insert a page break here.")
    End Sub
    Sub ClearHeadings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        'A more clear heading is needed to guide the reader. Use clear, concise, compelling language for the names of section headings.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use clear, concise, and compelling language for names of section headings.")
    End Sub

#End Region

#End Region

End Class
