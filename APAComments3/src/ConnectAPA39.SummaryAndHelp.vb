' Ribbon button callbacks for Word that either insert canned grading feedback at the user's
' selection or open a web page in the default browser. The citation handlers add a Word comment on
' the current selection range and then call TypeText. Word moves the insertion point into a
' comment it has just added, so that text goes into the comment rather than the document body. The
' summary handlers skip the comment and type straight into the document at the cursor. The typing
' handlers reach Word only through the class-level applicationObject, which must hold the running
' application before any of these buttons is clicked. The sharing and help handlers pass a fixed
' address to Process.Start, which hands it to the shell's registered URL handler.
Option Explicit On

Imports Word = Microsoft.Office.Interop.Word
Imports Extensibility
Imports Office = Microsoft.Office.Core

Partial Public Class ConnectAPA39
    Implements Extensibility.IDTExtensibility2
    Implements CustomComments.IComments
    Implements Office.IRibbonExtensibility

    ''' <summary>
    ''' Each handler takes an IRibbonControl so its signature matches the ribbon's onAction
    ''' callback, even though the body never reads it.
    ''' </summary>
    Public Sub ItalicsVolumeNumber(ByVal control As Office.IRibbonControl)
        ' Must run before TypeText: adding the comment is what moves the selection into the
        ' comment, and swapping the two lines would put the note in the body text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The trailing space leaves the cursor one space past the period, so anything typed next
        ' in the same comment starts as a separate sentence.
        applicationObject.Selection.TypeText("The volume number should be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples). ")
    End Sub

    ''' <summary>
    ''' Same comment-then-type order as the volume-number handler; this string has no trailing
    ''' space, so later typing in the comment would follow the period directly.
    ''' </summary>
    Public Sub NoItalicsSymposiumContributions(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Only the first word of the symposium contribution title and subtitle is capitalized. Subtitles are indicated by the presence of a colon (Chapter 7, 7.04, p. 207).")
    End Sub
    ''' <summary>
    ''' The shortest of the comment notes, and the only one here with no section reference in its
    ''' text.
    ''' </summary>
    Public Sub NoItalics(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Article titles and chapter titles should not be in italics.")
    End Sub
    ''' <summary>
    ''' Shares the wording and trailing space of the volume-number note and differs only in the
    ''' element named and the italics direction.
    ''' </summary>
    Public Sub NoItalicsIssueNumber(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The issue number should not be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples). ")
    End Sub

    ''' <summary>
    ''' Same comment-then-type sequence as the issue-number handler, without the trailing space.
    ''' </summary>
    Public Sub NoItalicsPageNumbers(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The page number(s) should not be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")
    End Sub
    ''' <summary>
    ''' The article, chapter and periodical title handlers all point at the same section, so one
    ''' note can be changed without touching the others only by editing each string separately.
    ''' </summary>
    Public Sub RefArticleTitle(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Only the first word of the article title and subtitle is capitalized. Subtitles are indicated by the presence of a colon (Chapter 6, 6.29, p. 185).")
    End Sub

    ''' <summary>
    ''' Identical to the article-title note except for the word naming the title kind.
    ''' </summary>
    Public Sub RefChapterTitle(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Only the first word of the chapter title and subtitle is capitalized. Subtitles are indicated by the presence of a colon (Chapter 6, 6.29, p. 185).")
    End Sub

    ''' <summary>
    ''' Ends with a trailing space like the volume and issue notes.
    ''' </summary>
    Public Sub RefPeriodicalTitle(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The first letter of each significant word in the periodical should be capitalized (e.g., The Journal of James River Fauna) (Chapter 6, 6.29, p. 185). ")
    End Sub

    ''' <summary>
    ''' Comment-then-type like the other reference notes; the text carries two separate
    ''' parenthesised references.
    ''' </summary>
    Public Sub RefBooksandReports(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("In a non-periodical, title only the first letter of the first word is capitalized (Chapter 6, 6.29, p. 185); (Chapter 7 gives specific samples).")
    End Sub

    ''' <summary>
    ''' The last handler here that adds a Word comment; every method below types without one.
    ''' </summary>
    Public Sub RefProperNames(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Proper names are always capitalized irrespective of their placement.")
    End Sub
    ''' <summary>
    ''' No Comments.Add call here, so the paragraph is typed at the cursor in the document itself.
    ''' If text is selected, Word's typing-replaces-selection option decides whether that text is
    ''' overwritten.
    ''' </summary>
    Public Sub GrammaticalDisruption(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.TypeText("Improper use of punctuation, grammar, and spelling throughout this paper made it difficult to understand how the sentences are related and disrupted the clarity of the paper. Keep in mind that transitional words also help contribute to the flow of a paper so that it is considered smooth rather than choppy. For future papers use resources such as spell check, peer reviews, and rewrite several drafts of your paper to address these simple but pertinent mistakes in your writing (Chapter 3, 3.05, p. 65).")

    End Sub
    ''' <summary>
    ''' Types the same way as the grammar summary, straight into the body at the cursor.
    ''' </summary>
    Public Sub ImproperAPA(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.TypeText("Improper use of APA format throughout this paper made it difficult to read and disrupted the clarity of the paper. To improve your writing for future papers write several drafts of your paper, use resources such as peer reviews, and become more familiar with the Sixth Edition APA Manual (Chapter 6 (Crediting Sources) is helpful with citations/quotations and Chapter 7 (Reference Examples) is very helpful as well).")

    End Sub
    ''' <summary>
    ''' One literal string on one line; the handlers below split theirs with line continuations
    ''' instead.
    ''' </summary>
    Public Sub PaperLongandWordy(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.TypeText("Your paper is too wordy, repetitive, and/or unnecessarily long. A research paper should be able to effectively relay information and ideas without excessive elaboration. A good paper is concise and does not bore the reader by repeating specifics in all sections of the paper or by tackling too many topics at one time or in one paper (Chapter 3, 3.01, p. 61).")
    End Sub

    ''' <summary>
    ''' Repeats most of the wordiness paragraph and adds a closing sentence plus a second section
    ''' reference.
    ''' </summary>
    Public Sub TooMuchDetail(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.TypeText("A research paper should be able to effectively relay information and ideas without excessive elaboration. A good paper is concise and does not lose the reader by repeating specifics in all sections of the paper or by tackling too many topics at one time or in one paper. Remember in future papers that a concise, efficient explanation is always a good default for paper writing (Chapter 3, 3.01, p. 61; Chapter 3, 3.08, pp. 67-68).")
    End Sub

    ''' <summary>
    ''' The pieces joined with &amp; and line continuations are constant, so they form one literal
    ''' string and a single TypeText call inserts the whole paragraph.
    ''' </summary>
    Public Sub TooLittleInformation(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.TypeText("A research paper should be able to effectively relay information and " _
        & "ideas by communicating how each part of the paper is connected to the " _
        & "central topic of the paper. A paper should not make huge leaps in conclusions " _
        & "or thought. As a general rule, do not merely imply the research is connected " _
        & "assume that the reader is not as knowledgeable about the topic being " _
        & "presented and take great lengths to efficiently explain the connections " _
        & "(Chapter 3, 3.01, 3.05, pp. 61, 65).")
    End Sub

    ''' <summary>
    ''' Same concatenation pattern; typed into the body, not a comment, like the other summary
    ''' notes.
    ''' </summary>
    Public Sub SubstantialPlagiarism(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.TypeText("Your manuscript contains a substantial amount of plagiarism. Sources are not " _
        & "credited and/or word-for-word quotations are not cited " _
        & "(Chapter 1, 1.10, pp. 15-16).")
    End Sub

    ''' <summary>
    ''' The only summary paragraph here with no parenthesised section reference at the end.
    ''' </summary>
    Public Sub LackingEvidence(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.TypeText("There is a lack of evidence and research to support your conclusions throughout " _
        & "the paper. Make sure to take advantage of resources such as interlibrary " _
        & "loan and the University Research Portal when writing your paper so that " _
        & "there is substantial support for your conclusions.")
    End Sub

    ''' <summary>
    ''' Ends with a trailing space, so a following note typed at the cursor starts as a separate
    ''' sentence.
    ''' </summary>
    Public Sub SubjectivityandScience(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.TypeText("Your paper contains subjective language and speaks in first " _
        & "person. This takes away from the professional thought and scientific " _
        & "ideas within the paper. Use objective language when describing and " _
        & "conducting research so as not to take away from the quality of " _
        & "your work. ")
    End Sub

    ''' <summary>
    ''' Praise notes like this one and the two below share the summary pattern, typing at the cursor
    ''' with no comment.
    ''' </summary>
    Public Sub GoodOrganizationandTranisitions(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.TypeText("This paper is very well written. The paper shows good organization and great clarity " _
        & "throughout the manuscript. Your use of transitional words, clear grammar and " _
        & "word choice helped contribute to the flow of the paper and made it easy to " _
        & "understand how the sentences are related (Chapter 3, 3.05, p. 65). ")

    End Sub

    ''' <summary>
    ''' Two continued pieces form one sentence ending in a space.
    ''' </summary>
    Public Sub GoodAPA(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.TypeText("You did a great job using proper APA format throughout this paper which made it " _
        & "easier to read and understand the manuscript. ")
    End Sub

    ''' <summary>
    ''' Also ends with a space so it can be followed by another summary note typed in sequence.
    ''' </summary>
    Public Sub InterestingTopic(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.TypeText("Great paper topic: it was enjoyable to read because it was " _
        & "both intellectually stimulating and interesting. ")
    End Sub

    ''' <summary>
    ''' Process.Start with a web address opens it in the user's default browser. It does not wait
    ''' for the page, and it throws if no program is registered for the scheme.
    ''' </summary>
    Public Sub shareemail(ByVal control As Office.IRibbonControl)
        System.Diagnostics.Process.Start("http://www.vendor.example/gradeassist/share/")

    End Sub

    ''' <summary>
    ''' The status text is already percent-encoded, with %20 for each space, so the browser passes
    ''' it through to the Twitter page unchanged.
    ''' </summary>
    Public Sub sharetwitter(ByVal control As Office.IRibbonControl)
        System.Diagnostics.Process.Start("http://twitter.com/home?status=@GradeAssist%20helps%20me%20grade%20faster%20and%20it%20improves%20my%20students'%20writing!%20Download%20the%20free%20trial%20at%20http://www.vendor.example/gradeassist/")
    End Sub

    ''' <summary>
    ''' Builds no text of its own; the Facebook share page receives only the target address in the u
    ''' parameter.
    ''' </summary>
    Public Sub sharefacebook(ByVal control As Office.IRibbonControl)
        System.Diagnostics.Process.Start("http://www.facebook.com/share.php?u=http://www.vendor.example/gradeassist/")
    End Sub

    ''' <summary>
    ''' Title and summary are pre-encoded query values, and the target address is passed again in
    ''' the url parameter.
    ''' </summary>
    Public Sub sharelinkedin(ByVal control As Office.IRibbonControl)
        System.Diagnostics.Process.Start("http://www.linkedin.com/shareArticle?mini=true&&title=GradeAssist:%20Grade%20papers%20faster%20and%20improve%20students'%20writing!&summary=GradeAssist%20helps%20me%20grade%20faster%20and%20it%20improves%20my%20students'%20writing!%20Download%20the%20free%20trial%20at%20http://www.vendor.example/gradeassist/&url=http://www.vendor.example/gradeassist/")
    End Sub

    ''' <summary>
    ''' Same pre-encoded name and description text as the LinkedIn link, sent to Tumblr's share
    ''' form.
    ''' </summary>
    Public Sub sharetumblr(ByVal control As Office.IRibbonControl)
        System.Diagnostics.Process.Start("http://www.tumblr.com/share/link?url=www.vendor.example/gradeassist/&name=GradeAssist:%20Grade%20papers%20faster%20and%20improve%20students'%20writing!&description=GradeAssist%20helps%20me%20grade%20faster%20and%20it%20improves%20my%20students'%20writing!%20Download%20the%20free%20trial%20at%20http://www.vendor.example/gradeassist/")

    End Sub

    ''' <summary>
    ''' Only the target address is sent, as the url query parameter.
    ''' </summary>
    Public Sub sharedelicious(ByVal control As Office.IRibbonControl)
        System.Diagnostics.Process.Start("http://del.icio.us/post?url=http://www.vendor.example/gradeassist/")
    End Sub

    ''' <summary>
    ''' Same single-parameter form as the Delicious link.
    ''' </summary>
    Public Sub sharestumbleupon(ByVal control As Office.IRibbonControl)
        System.Diagnostics.Process.Start("http://www.stumbleupon.com/submit?url=http://www.vendor.example/gradeassist/")
    End Sub

    ''' <summary>
    ''' The help and feedback handlers below open fixed support pages and pass no data from the
    ''' document.
    ''' </summary>
    Public Sub suggestcomment(ByVal control As Office.IRibbonControl)
        System.Diagnostics.Process.Start("http://www.vendor.example/gradeassist/support/feedback.html")
    End Sub

    ''' <summary>
    ''' Opens the FAQ page without a fragment.
    ''' </summary>
    Public Sub helpFAQ(ByVal control As Office.IRibbonControl)
        System.Diagnostics.Process.Start("http://www.vendor.example/gradeassist/support/faq.html")
    End Sub

    ''' <summary>
    ''' Same page as the FAQ handler, with the #buttons fragment so the browser scrolls to that
    ''' anchor.
    ''' </summary>
    Public Sub helpmybuttons(ByVal control As Office.IRibbonControl)
        System.Diagnostics.Process.Start("http://www.vendor.example/gradeassist/support/faq.html#buttons")
    End Sub

    ''' <summary>
    ''' Opens a products listing page; nothing in Word is read or changed.
    ''' </summary>
    Public Sub helpotherproducts(ByVal control As Office.IRibbonControl)
        System.Diagnostics.Process.Start("http://www.vendor.example/gradeassist/products/index.html")
    End Sub

    ''' <summary>
    ''' Last handler; like every Process.Start handler here, it ignores the ribbon control and opens
    ''' a fixed address.
    ''' </summary>
    Public Sub helpcontactus(ByVal control As Office.IRibbonControl)
        System.Diagnostics.Process.Start("http://www.vendor.example/gradeassist/contact/index.html")
    End Sub
End Class
