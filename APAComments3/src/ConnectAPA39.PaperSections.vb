' Supplies the ribbon button handlers that insert ready-made writing-feedback remarks into the
' open Word document, grouped by paper section and by capitalization. Every handler follows the
' same two-step pattern on the application's current Selection: it attaches a new Word comment to
' the selected range, then types a fixed sentence, which lands inside that comment because adding
' a comment through the Selection moves the insertion point into the new comment. The handlers
' share no state beyond the applicationObject field of this partial class. They keep no record of
' what they inserted, so pressing a button twice adds two identical comments. Option Strict Off
' lets the calls made through that field compile as late-bound calls.
Option Strict Off
Option Explicit On
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Word

Partial Public Class ConnectAPA39

    'Implements an interface from the project referenced above as "CustomComments"
    'CustomComments contains the basic comment features like clearing and loading comments, spell-checking
    'and overriding the basic Microsoft Word spell check
    Implements CustomComments.IComments

#Region " Comment List "

    'The following functions are used by the ribbon.
    'These functions add a "Type text" comment by adding a comment to the selection and then typing text into
    'the selection.  Simply change the IntroExperimental function to the name of your new comment.

#Region "Intro"

    'Standard organization
    Public Sub IntroExperimental(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The comment must be added before any text is typed. Adding it moves the insertion point
        ' into the comment, so the following TypeText writes there. In the opposite order the
        ' sentence would go into the document body and, with a non-empty selection, could
        ' overwrite the student's text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The string is inserted exactly as written, including the closing parenthetical that
        ' points to the relevant section of the style guide. Edit the citation together with the
        ' sentence so the two stay consistent. Nothing here catches errors, so if Word refuses to
        ' add the comment, for example in a document protected against comments, the failure
        ' leaves this callback before any text is typed.
        applicationObject.Selection.TypeText("The paper order for an experimental paper is as follows: 1) title page; 2) abstract (on a separate page); 3) introduction; 4) method; 5) results; 6) discussion; 7) reference(s) (on a separate page from the body of the paper); 8) footnotes (separate page); and 9) appendices (separate page) (Chapter 2, Figure 2.1, p. 41-59).")
    End Sub

    'Types of articles
    Public Sub IntroLiteratureReview(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The control argument is required by the ribbon callback signature but is never read.
        ' Because the remark does not depend on which button fired, one method could serve several
        ' buttons.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A literature review is a critique of published research. This review should inform the reader of previous research conducted in the field relevant to a particular topic. It should analyze and explain any room for improvement in the methods, results, or conclusions that have been drawn (Chapter 1, 1.02, p. 10).")
    End Sub

    ''' <summary>
    ''' The ribbon finds each handler by its public name and its single IRibbonControl parameter.
    ''' Renaming a method or changing its parameters detaches the button unless the ribbon markup is
    ''' changed to match.
    ''' </summary>
    Public Sub IntroEmpiricalStudy(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Empirical studies consist only of primary research (research that is actually conducted by the researcher). The Introduction should consist of the research dilemma, preliminary background, and the intent and necessity behind the research (Chapter 1, 1.01, p. 10).")
    End Sub

    ''' <summary>
    ''' The comment anchors to whatever range is selected, so the reviewer should select the passage
    ''' being discussed before pressing the button.
    ''' </summary>
    Public Sub IntroCaseStudy(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Case studies contain information regarding studies conducted on individuals or a specific group. A case study may identify a lack of information in an important area or introduce an effective theory or application that solves a problem (Chapter 1, 1.05, p. 11).")
    End Sub

    ''' <summary>
    ''' Same two-step pattern: the comment is created on the selection and then filled through
    ''' TypeText.
    ''' </summary>
    Public Sub IntroTheoreticalStudy(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Theoretical articles take published research and combine the information and conclusions to further an already existing theory or to develop a new theory (Chapter 1, 1.03, p. 10).")
    End Sub

    ''' <summary>
    ''' A praise remark with no citation. These short positive comments use exactly the same
    ''' mechanism as the guidance remarks.
    ''' </summary>
    Public Sub Opening(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Really nice opening to your introduction!")
    End Sub

#End Region

#Region "Literature Review/Hypothesis"

    ''' <summary>
    ''' The Literature Review/Hypothesis group starts here. Each method adds one independent
    ''' comment, and nothing links the hypothesis remarks to one another.
    ''' </summary>
    Public Sub GoodOrganization(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Good organization of the literature.")
    End Sub

    Public Sub GreatLiteratureReview(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Great literature review!")
    End Sub

    ''' <summary>
    ''' The remark tells the student that the hypothesis is not supported by the review. It is meant
    ''' to be anchored on the hypothesis sentence itself.
    ''' </summary>
    Public Sub InadequateLiterature(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The hypothesis should be logically derived based on the literature review. Your review and/or organization of the literature doesn't support this hypothesis adequately (Chapter 2, 2.05, p. 28).")
    End Sub

    Public Sub Rationale(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Each hypothesis/research question should have clearly developed rationale in the literature review (Chapter 2, 2.05, p. 28).")
    End Sub


    ''' <summary>
    ''' The name is generic, but it is the name the ribbon looks up. Pick distinct names for new
    ''' handlers so that two callbacks in this partial class never collide.
    ''' </summary>
    Public Sub Location(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The hypothesis or thesis statement should be located towards the end of the introduction after the background information has been given in the beginning of the paper (Chapter 2, 2.05, p. 28).")
    End Sub

    ''' <summary>
    ''' The spelling of this method name is what the ribbon binds to. Correcting it here alone would
    ''' stop the button from working.
    ''' </summary>
    Public Sub MultipleHyotheses(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("In the case of multiple hypotheses within one paper make sure background information and rationale are efficiently explained for each hypothesis (Chapter 2, 2.05, p. 28).")
    End Sub

    ''' <summary>
    ''' The text carries no citation, so unlike the neighbouring remarks it does not point the
    ''' student to a section of the guide.
    ''' </summary>
    Public Sub HypothesisThesisMissing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The hypothesis or thesis statement is missing.")
    End Sub

    Public Sub Unclear(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The hypothesis needs to be clearer and more concise (Chapter 2, 2.05, p. 28).")
    End Sub

    Public Sub OperationallyDefineTerms(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If a hypothesis or thesis statement contains words or concepts that would be considered operational definitions, these definitions need to be explained as well.")
    End Sub

#End Region

#Region "Method"

    ''' <summary>
    ''' The Method group starts here. The text recommends three subsections, and the remarks that
    ''' follow target those subsections individually.
    ''' </summary>
    Public Sub Organization(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The method section should be split into several different subcategories with two different emphases: one emphasis describing participants and the other describing the procedure (Chapter 2, 2.06, p. 28) (Figure 2.1 pp. 44-45). It is common for it to be in in three main subsections including a) Participants, b) Instruments, and c) Procedure.")
    End Sub

    Public Sub MethodIncludes(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Subsections should cover a) experimental manipulations or interventions, b) sampling procedures/size, c) measurement approaches, and d) research design/procedure. The methodology should be stated with clarity so the study is understandable and repeatable (Chapter 2, 2.06, p. 28) (Figure 2.1 pp. 44-45).")
    End Sub

    ''' <summary>
    ''' A long remark about participant demographics. TypeText inserts it as a single run of text
    ''' with no paragraph breaks.
    ''' </summary>
    Public Sub Participants(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Important characteristics of the participants or subjects are discussed thoroughly in the method section of the paper. Any important demographic characteristics of the participant population are thoroughly described because it is important to illustrate the representativeness of the sample (Chapter 2, Section 2.06, p. 29) (Figure 2.1 pp. 44-45 and Figure 2.2 pp. 54-56).")
    End Sub

    Public Sub Recruiting(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The two trailing spaces are part of the string and are typed into the comment too.
        ' TypeText adds no trimming or punctuation of its own.
        applicationObject.Selection.TypeText("The process, requirements, and regulations used in recruiting participants should be clarified in this section.  ")
    End Sub

    Public Sub MeasurementsandInstruments(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Measurement approaches should be described in several ways. Thoroughly discuss any instruments used; if any particular instrument is used then also discuss the validity of the instrument. Discuss any other measurement approaches that might be used (Chapter 2, 2.06, p. 31) (Figure 2.1, pp. 44-45).")
    End Sub
    ''' <summary>
    ''' The Reliability and Validity remarks are meant for a selected instrument description. Each
    ''' one creates its own comment, so applying both gives two separate comments on the same range.
    ''' </summary>
    Public Sub Reliability(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Historical reliability statistics should be included in your description of this instrument.")
    End Sub
    Public Sub Validity(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A brief rationale for the validity of this instrument should be included in this section.")
    End Sub

    ''' <summary>
    ''' The trailing space in this string also ends up inside the inserted comment.
    ''' </summary>
    Public Sub ExampleItem(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Include an example item for clarity. ")
    End Sub

    ''' <summary>
    ''' Appendix and the later Appendices are two separate handlers with different texts. Each one
    ''' has to be bound to its own button.
    ''' </summary>
    Public Sub Appendix(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Include the complete instrument in an appendix.")
    End Sub

    ''' <summary>
    ''' The double space before the citation is kept exactly as written in the inserted text.
    ''' </summary>
    Public Sub ProcedureandResearchDesign(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The method section should contain a description of the research design and give specific detail as to whether: a) the design was with or without intervention, b) multiple methods were used, and c) other descriptive details that allow the reader to clearly understand the specific methodology.  (Chapter 2, 2.06, p. 31) (Figure 2.1, pp. 44-45).")
    End Sub

    Public Sub SampleSizeandProcedure(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Sampling procedures must be systematic and size must be appropriate to represent the intended population. Fully describe the locations and times that data were gathered, the percentages of the population that are represented in the sample, and how the sampling procedure was determined (Chapter 2, 2.06, p. 29) (Figure 2.1, pp. 44-45).")
    End Sub

    ''' <summary>
    ''' From here to the end of the Method group, the handlers are praise remarks for the method
    ''' subsections. They behave the same way as the corrective remarks.
    ''' </summary>
    Public Sub WellWrittenMethod(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Well written Method section.")
    End Sub

    Public Sub GoodWorkParticipants(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Good work on the participants section.")
    End Sub

    Public Sub ThoroughInstrument(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Thorough instrument description. Nice work!")
    End Sub

    ''' <summary>
    ''' The sentence is typed verbatim, so any wording change has to be made in this string literal.
    ''' </summary>
    Public Sub GoodProcedure(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Your procedure did an excellent job or telling the reader exactly what you plan to do. Good work!")
    End Sub

#End Region

#Region "Results"

    ''' <summary>
    ''' The numeric suffix is simply part of the callback name the ribbon references. It carries no
    ''' ordering and no shared state with the other Results handlers.
    ''' </summary>
    Public Sub Results1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The results portion of the paper should explain and report the findings of the research (Chapter 2, 2.07, p. 32).")
    End Sub

    ''' <summary>
    ''' The trailing space after the citation is inserted into the comment along with the sentence.
    ''' </summary>
    Public Sub AllFindings(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Findings that support and those that are inconsistent with the hypothesis both should be included (Chapter 2, 2.07, p. 32). ")
    End Sub

    Public Sub HypothesisStatement(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Each Hypothesis and research question should be addressed in the results section.")
    End Sub

    ''' <summary>
    ''' The remark points out individual scores in a results section. It is meant to be anchored on
    ''' the sentence that reports them.
    ''' </summary>
    Public Sub SingleDataPoints(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Do not discuss individual scores unless using the case study method or to use as an exemplar (Chapter 2, 2.07, p. 32).")
    End Sub

    Public Sub NoImplications(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Inferences about the data and what it implies should not be included in the results section but in the discussion section of the paper (Chapter 2, 2.07, p. 32).")
    End Sub

#End Region

#Region "Discussion"

    ''' <summary>
    ''' The Discussion group starts here. As in Results1, the suffix only distinguishes the callback
    ''' name.
    ''' </summary>
    Public Sub Discussion1(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The discussion section should primarily refer to the results and whether the data confirm or negates the original hypotheses and the implications of the results (Chapter 2, 2.08, pp. 35-36). ")
    End Sub

    Public Sub Implications(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The researcher should discuss the inferences, consequences, and application for the results (Chapter 2, 2.08, p. 35). ")
    End Sub

    ''' <summary>
    ''' A single sentence covering several kinds of limitation. Splitting it would need a new
    ''' handler and a new ribbon button.
    ''' </summary>
    Public Sub PotentialIssues(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A discussion of potential biases, research imperfections, extraneous variables, limitations, and internal/external validity of findings is appropriate here (Chapter 2, 2.08, p. 35). ")
    End Sub

    ''' <summary>
    ''' The closing remark is meant for the final paragraph of the discussion, since the comment
    ''' attaches to whatever is selected.
    ''' </summary>
    Public Sub Closing(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The discussion section should end with a concise conclusion revealing the importance of the study (Chapter 2, 2.08, p. 36).")
    End Sub

#End Region

#Region "Footnotes"

    ''' <summary>
    ''' The only handler in the Footnotes region. It follows the same add-then-type order as every
    ''' other handler.
    ''' </summary>
    Public Sub Footnotes(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Footnotes are used to strengthen the text and should not be overly elaborate or express any unnecessary information. A footnote should relay one simple thought not several complex thoughts. When a footnote is numbered it is typically relaying information about sources within the text (Chapter 2, 2.12, pp. 37-38) (Figure 2.1 p. 51).")
    End Sub

#End Region
#Region "Appendix"

    ''' <summary>
    ''' This remark covers supplemental materials in general. It is separate from the
    ''' single-instrument Appendix remark in the Method group.
    ''' </summary>
    Public Sub Appendices(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Include supplemental materials in appendices. Appendices might include brief information that is easily printed, a discussion of any complicated tools used, and any article lists that were not previously mentioned but bear source data for the paper (Chapter 2, 2.13, pp. 38-39) (Figure 2.1, p. 52).")
    End Sub

#End Region

#Region "Template"
    'A basic template for adding new comments.  To create a new comment copy this template and
    'fill in the empty text with the comment that is supposed to be added to the document.

    Public Sub Comment(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' To add a remark, copy this method, give it a new public name, put the feedback sentence
        ' in the TypeText call, and point a ribbon button's onAction at the new name. As written,
        ' it adds a comment that receives no text.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("")
    End Sub

#End Region

#Region "Grammar"
    ''' <summary>
    ''' The capitalization remarks are short and carry no citations. They assume the reviewer has
    ''' selected the exact word or phrase, because the comment covers only the selected range.
    ''' </summary>
    Public Sub Capitalize(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Capitalize this word.")
    End Sub
    Public Sub DoNotCapitalize(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Do not use capital letters in this instance.")
    End Sub
    ''' <summary>
    ''' AllCaps and LowerCase are opposites of each other. Choosing the wrong button gives the
    ''' student the opposite instruction, since nothing checks the selected text.
    ''' </summary>
    Public Sub AllCaps(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Capitalize all of these letters.")
    End Sub
    Public Sub LowerCase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use lower case letters.")
    End Sub
    Public Sub SentenceCase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The parenthetical defines sentence case inside the comment so the student does not need
        ' to look it up.
        applicationObject.Selection.TypeText("Use sentence case capitalization for this phrase (i.e., capitalize the first word and any proper nouns).")
    End Sub
    Public Sub TitleCase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The example phrase is itself written in title case, so it shows the requested format
        ' directly. Its capitals must be kept if the string is edited.
        applicationObject.Selection.TypeText("Use title case capitalization for this phrase (i.e., Capitalize the First Word and all Major Words in this Phrase).")
    End Sub

#End Region
#End Region
End Class
