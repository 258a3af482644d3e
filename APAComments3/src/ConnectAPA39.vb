' Connects a Word add-in that lets a reviewer drop prepared feedback comments onto the current
' selection from a custom ribbon. Word calls OnConnection, which runs the trial date check and
' keeps the Application object that every insertion handler uses, so no handler can work before
' that call. GetCustomUI hands Word the ribbon markup stored in project resources, and the ribbon
' then calls back into this class by method name. The menu-related callbacks are passed straight
' through to a shared CustomComments.Comments instance. The remaining handlers each attach a new
' Word comment to the selection and type one fixed sentence into it, while EnableButton and
' NotEnableButton report the trial state as opposite booleans.
Option Explicit On

Imports System.Runtime.InteropServices

<Guid("32C4DDE8-46D9-4358-BD83-4E0529B15AB5"), _
ProgId("APAComments3.ConnectAPA39")> _
Partial Public Class ConnectAPA39
    Implements Microsoft.Office.Core.IRibbonExtensibility
    Implements Extensibility.IDTExtensibility2
    Implements CustomComments.IComments

   
    ''' <summary>
    ''' Set only in OnConnection. Every handler that adds a comment reads Selection from it, so it
    ''' is Nothing until Word has connected the add-in.
    ''' </summary>
    Private applicationObject As Microsoft.Office.Interop.Word.Application
    ''' <summary>
    ''' Host-supplied add-in object, stored exactly as received in OnConnection.
    ''' </summary>
    Private addInInstance As Object
    ''' <summary>
    ''' Shared by all the pass-through ribbon callbacks and by InsertCustomComment, which asks it
    ''' for the text of the clicked menu item.
    ''' </summary>
    Private Comments As CustomComments.Comments
    ''' <summary>
    ''' Starts True, so the buttons count as enabled until ValidateTrialDateVersion overwrites it
    ''' during OnConnection.
    ''' </summary>
    Private isEnabled As Boolean = True '--needed for trial expiration
    ''' <summary>
    ''' Together these three fields form the last allowed day. ValidateTrialDateVersion compares
    ''' year first, then month, then day, so a smaller unit is only consulted when the larger units
    ''' are equal.
    ''' </summary>
    Private expyear As Integer = 2013 '--needed for trial expiration
    Private expmonth As Integer = 11 '--needed for trial expiration
    Private expday As Integer = 15 '--needed for trial expiration


    ''' <summary>
    ''' Builds the Comments helper when the object is created, so the ribbon callbacks find it in
    ''' place whatever order Word uses for GetCustomUI and OnConnection.
    ''' </summary>
    Public Sub New()
        Comments = New CustomComments.Comments
    End Sub

    'custom ribbon
#Region "custom ribbon"
#Region "Ribbon event handler shortcuts"

    ''' <summary>
    ''' The IDTExtensibility2 members other than OnConnection have empty bodies. The interface
    ''' requires all five, so they must stay even though they do nothing.
    ''' </summary>
    Public Sub OnBeginShutdown(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnBeginShutdown
    End Sub

    Public Sub OnAddInsUpdate(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnAddInsUpdate
    End Sub

    Public Sub OnStartupComplete(ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnStartupComplete
    End Sub

    Public Sub OnDisconnection(ByVal RemoveMode As Extensibility.ext_DisconnectMode, ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnDisconnection
    End Sub

    ''' <summary>
    ''' Entry point Word calls when loading the add-in. The trial check runs first, then the Word
    ''' Application is captured; connectMode and custom are not used.
    ''' </summary>
    Public Sub OnConnection(ByVal application As Object, ByVal connectMode As Extensibility.ext_ConnectMode, ByVal addInInst As Object, ByRef custom As System.Array) Implements Extensibility.IDTExtensibility2.OnConnection
        ValidateTrialDateVersion()
        ' CType throws if the host object cannot be treated as a Word Application, so connecting
        ' fails instead of leaving a wrong host in applicationObject.
        applicationObject = CType(application, Microsoft.Office.Interop.Word.Application)
        addInInstance = addInInst
    End Sub

    ''' <summary>
    ''' Ribbon onLoad callback. The IRibbonUI goes only to the helper and this class keeps no copy,
    ''' so any refresh of the ribbon has to be done through the helper.
    ''' </summary>
    Public Sub OnRibbonLoaded(ByVal ribbon As Microsoft.Office.Core.IRibbonUI) Implements CustomComments.IComments.OnRibbonLoaded
        Comments.OnRibbonLoaded(ribbon)
    End Sub
    ''' <summary>
    ''' These RootMenu callbacks only forward the ribbon control to the helper and return its answer
    ''' unchanged. Visibility, dynamic menu content and labels are all decided there.
    ''' </summary>
    Public Function RootMenuGetVisible(ByVal control As Microsoft.Office.Core.IRibbonControl) As Boolean Implements CustomComments.IComments.RootMenuGetVisible
        Return Comments.RootMenuGetVisible(control)
    End Function
    ''' <summary>
    ''' A getContent callback for a dynamic menu must return ribbon XML as a string, so the helper's
    ''' result is handed back as is.
    ''' </summary>
    Public Function RootMenuGetContent(ByVal control As Microsoft.Office.Core.IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetContent
        Return Comments.RootMenuGetContent(control)
    End Function

    Public Function RootMenuGetLabel(ByVal control As Microsoft.Office.Core.IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetLabel
        Return Comments.RootMenuGetLabel(control)
    End Function

    ''' <summary>
    ''' InsertCustomComment also uses this to fetch the text for a clicked custom entry, so the
    ''' helper must map the same control to the same text in both uses.
    ''' </summary>
    Public Function RootMenuGetCommentText(ByVal control As Microsoft.Office.Core.IRibbonControl) As String Implements CustomComments.IComments.RootMenuGetCommentText
        Return Comments.RootMenuGetCommentText(control)
    End Function

#End Region
#End Region

#Region "Custom comment"
    ''' <summary>
    ''' Forwards to the helper, which handles editing the custom comment entries.
    ''' </summary>
    Public Sub EditComments(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.EditComments
        Comments.EditComments(control)
    End Sub
    ''' <summary>
    ''' Unlike the fixed-text handlers below, this takes its text from the helper, chosen by the
    ''' control that was clicked.
    ''' </summary>
    Public Sub InsertCustomComment(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.InsertCustomComment
        ' Add a comment to the selected range and put the chosen comment text inside
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' TypeText runs after Comments.Add so the text goes into the new comment. Swapping the two
        ' calls would change where the text is typed.
        applicationObject.Selection.TypeText(text:=Comments.RootMenuGetCommentText(control))
    End Sub

    ''' <summary>
    ''' Compares today's date with the expiry fields unit by unit and sets isEnabled. The last
    ''' allowed day itself still counts as enabled, because only strictly greater values disable.
    ''' </summary>
    Public Sub ValidateTrialDateVersion()

        'Make sure the addin is activated up until 11/15/2013
        Dim CurrentDate As Date = Date.Now
        ' Date.Now is local time, so the cutoff follows the machine's clock and time zone.
        Dim CurrentDay As Integer = CurrentDate.Day
        Dim CurrentMonth As Integer = CurrentDate.Month
        Dim CurrentYear As Integer = CurrentDate.Year

        ' Example: if the current year is one greater than expyear, this first branch disables
        ' regardless of month and day. In expyear with the month one past expmonth, the second
        ' branch disables even on day 1.
        If CurrentYear > expyear Then
            isEnabled = False
        ElseIf CurrentYear = expyear And CurrentMonth > expmonth Then
            isEnabled = False
        ElseIf CurrentYear = expyear And CurrentMonth = expmonth And CurrentDay > expday Then
            ' Reached only in the expiry month of the expiry year. Day expday plus one and later
            ' disable, while day expday itself falls through to the Else.
            isEnabled = False
        Else
            ' Any earlier year, any earlier month in the expiry year, and any day up to expday
            ' land here. And (rather than AndAlso) evaluates every comparison, which changes
            ' nothing here because they are plain integer tests.
            isEnabled = True
        End If
        '---------end date checking------------
    End Sub
    ''' <summary>
    ''' Ribbon state callback that returns isEnabled. The control argument is not used.
    ''' </summary>
    Public Function EnableButton(ByRef control As Microsoft.Office.Core.IRibbonControl) As Boolean
        If isEnabled Then
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' Returns the opposite of EnableButton, so a control bound to it is enabled only when
    ''' isEnabled is False.
    ''' </summary>
    Public Function NotEnableButton(ByRef control As Microsoft.Office.Core.IRibbonControl) As Boolean
        If isEnabled Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Returns the same ribbon markup for every RibbonID, so the same ribbon appears in whatever
    ''' Word window type asks for it.
    ''' </summary>
    Public Function GetCustomUI(ByVal RibbonID As String) As String Implements Microsoft.Office.Core.IRibbonExtensibility.GetCustomUI
        Return My.Resources.Ribbon
    End Function

    'loadimage
    Public Function LoadImage(ByVal imageName As String) As System.Drawing.Bitmap
        ' Images are read from resources embedded in this assembly. The manifest name is
        ' APAComments3 followed by a dot and imageName, so imageName "x.png" looks up
        ' "APAComments3.x.png".
        Dim assembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim resourceStream As System.IO.Stream = assembly.GetManifestResourceStream("APAComments3." & imageName)
        ' If no embedded resource has that name, GetManifestResourceStream gives Nothing and the
        ' Bitmap constructor throws.
        Return New System.Drawing.Bitmap(resourceStream)
    End Function

    ''' <summary>
    ''' Title-page feedback starts here. Each handler from Header through GreatTitlePage adds a
    ''' comment over the selection and types its fixed sentence into it, in the same two-step order
    ''' as InsertCustomComment.
    ''' </summary>
    Public Sub Header(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The title page should include a running head, which is a shortened title at the top of the page and is flush left in the header on the title page (Chapter 8, 8.03, p. 229) (Figure 2.1, p. 41).")
    End Sub
    Public Sub PageNumbers(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The title page and all subsequent pages should always contain a page number located flush right in the header (Figure 2.1, p. 41).")
    End Sub
    ''' <summary>
    ''' The text typed is the only thing that tells one handler from another. The method name is
    ''' what the ribbon markup has to reference for the button.
    ''' </summary>
    Public Sub RHLength(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="A running head should be no more than 50 characters (Chapter 8, 8.03, p. 229) (Figure 2.1, p. 41).")
    End Sub
    Public Sub RHCapitalization(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="Running head should be written with a lowercase 'h' and the title that follows should be in all capital letters (e.g., 'Running head: RUNNING HEAD IS ALL CAPITAL LETTERS') (Figure 2.1, p. 41).")
    End Sub
    Public Sub SubsequentPages(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The running head appears on all subsequent pages absent the words 'Running head:' (e.g., 'RUNNING HEAD IS ALL CAPITAL LETTERS') (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub
    Public Sub Title(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The title summarizes the paper and its focus.  (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub
    ''' <summary>
    ''' Like every fixed-text handler, this needs OnConnection to have run first. If
    ''' applicationObject is still Nothing, reading Selection throws.
    ''' </summary>
    Public Sub TitleLength(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The title should be 12 words or less (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub
    Public Sub TitleAbbreviation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Strings are typed exactly as written, including the trailing space in some of them,
        ' because TypeText inserts characters literally.
        applicationObject.Selection.TypeText(text:="A good title will not contain abbreviations (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41). ")
    End Sub
    Public Sub TitlePosition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The title should be centered on the top half of the page (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub
    Public Sub TitleCapitalization(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The first letter of major words should be capitalized (Chapter 2, 2.01, p. 23) (Figure 2.1, p. 41).")
    End Sub
    Public Sub AuthorNames(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The authors' name should appear in a byline as such: author’s first name, middle initial(s), and last name (Chapter 2, 2.02, pp. 23-24) (see Table 2.1).")
    End Sub
    Public Sub AuthorNoTitles(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="Do not include author’s titles or degrees in the byline (Chapter 2, 2.02, pp. 23-24) (see Table 2.1).")
    End Sub
    Public Sub Affiliation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The location of each researcher during the time of the study is the researchers' institutional affiliation and should be included in the byline (Chapter 2, 2.02, pp. 23-24) (see Table 2.1).")
    End Sub
    ''' <summary>
    ''' Handlers from BoringTitle onward give judgments rather than rule citations. They still use
    ''' the same Selection-based steps.
    ''' </summary>
    Public Sub BoringTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The title needs to be more compelling to encourage potential readers to move beyond the first page.")
    End Sub
    Public Sub GoodTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="Really great title. It describes the content of your paper in a compelling way.")
    End Sub
    Public Sub GreatTitlePage(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="Great APA style on the title page!")
    End Sub
    ''' <summary>
    ''' The abstract feedback group runs from Heading through NiceAbstract. It has one Content
    ''' handler per kind of paper, so the reviewer picks the one that matches the paper being
    ''' marked.
    ''' </summary>
    Public Sub Heading(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The abstract heading should be in non-bold regular font. It is not considered in the levels of headings for the paper (Figure 2.1, p. 41).")
    End Sub
    Public Sub NoIndent(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The abstract is left justified and should not have an indentation (Chapter 2, 2.04, p. 27) (Figure 2.1, p. 41).")
    End Sub
    Public Sub AbstractLength(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="Abstracts are typically between 150 and 250 words (Chapter 2, 2.04, p. 27) (Figure 2.1, p. 41).")
    End Sub
    ''' <summary>
    ''' Short citation-only remarks like this one follow the same Add-then-TypeText order; only the
    ''' sentence changes.
    ''' </summary>
    Public Sub Citations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="An abstract rarely contains citations (Chapter 2, 2.04, p. 26).")
    End Sub
    Public Sub Numbers(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="When writing in the abstract numerals should always be expressed numerically (e.g., 15) (Chapter 4, 4.31, p. 111).")
    End Sub
    ''' <summary>
    ''' The Content handlers share one pattern. Adding a paper type means a new handler here plus a
    ''' matching button in the ribbon markup, since the ribbon finds handlers by name.
    ''' </summary>
    Public Sub ContentExperimental(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The abstract should contain a statement of the particular research issue and a description of the participants/subjects. Also included in the abstract: special information regarding methodology, the basic findings from the results section, and concluding statements or inferences regarding the results (Chapter 2, 2.04, p. 26) (Figure 2.1, p. 41).")
    End Sub
    Public Sub ContentTheoretical(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The abstract for a theoretical paper should describe the theoretical elements, the related empirical results related to those elements, and any suggested modifications to the theory based on new or related literature (Chapter 2, 2.04, p. 27).")
    End Sub
    Public Sub ContentCritique(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The abstract for the critique should include a description of the article or book under examination, a summary of the strengths and weaknesses of the work, and the implications of the work relative to the literature and future directions.")
    End Sub
    Public Sub ContentProposal(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="If required for an assignment, the abstract of a proposal should include a statement of the particular research issue and a description of the participants/subjects, any special information regarding methodology, and the implications of the proposed research relative to future research.")
    End Sub
    Public Sub ContentMetaAnalysis(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The abstract for a meta-analysis should include the focus of the study, the criteria for inclusion in the analysis (e.g., participants of included studies), and a description of the results, conclusions, and implications (Chapter 2, 2.04, p. 27). ")
    End Sub
    Public Sub ContentLiteratureReview(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The abstract for a literature review should include the focus of the study, the criteria for inclusion in the analysis (e.g., participants of included studies), and a description of the results, conclusions, and implications for future research and practice (Chapter 2, 2.04, p. 27). ")
    End Sub
    Public Sub ContentCaseStudy(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The abstract for a case study should include a description of the case unit (e.g., person, class, or school), how the case illustrates value, and the implications for future research and theory (Chapter 2, 2.04, p. 27).")
    End Sub
    Public Sub ContentMethodological(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The abstract for a methodological study should include a description of the method, potential application for the method, and the statistical procedures that can be used with the method (Chapter 2, 2.04, p. 27).")
    End Sub
    ''' <summary>
    ''' Praise entries such as this take no input from the control and always type the same
    ''' sentence.
    ''' </summary>
    Public Sub NiceAbstract(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="Really nicely done abstract!")
    End Sub
    ''' <summary>
    ''' The introduction feedback group begins here. With an empty selection, Comments.Add anchors
    ''' the comment at the insertion point, so the handlers also work without highlighted text.
    ''' </summary>
    Public Sub IntroductionTitle(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The first heading of paper (on a new page immediately following the abstract) should either be the title of the paper or omitted. It should be in non-bold regular font. It is not considered in the levels of headings for the paper (Chapter 2, 2.05, p. 27) (Figure 2.1, pp. 42-43).")
    End Sub
    Public Sub IntroductionHeading(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The introduction should never have a heading that identifies it as the introduction. It is the introduction by virtue of its location (Chapter 2, 2.05, p. 27) (Figure 2.1, pp. 42-43).")
    End Sub
    ''' <summary>
    ''' A long sentence is typed in one TypeText call, so the whole remark lands in the comment as a
    ''' single paragraph.
    ''' </summary>
    Public Sub Content(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The introduction should create an understanding of the necessity of the problem. Explain if, and how, this research connects to any other previous work and clarify the purpose and hypothesis of the research. Indicate if there are any significant applications that can be used from the results of the study (Chapter 2, 2.05, p. 27) (Figure 2.1 pp. 42-43).")
    End Sub
    Public Sub LiteratureReview(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The literature review portion of the paper is a critique of published research. This section is important to establishing the relevance of the research that is either being proposed or has been conducted. The literature review should inform the reader of previous research conducted in the field relevant to the particular research topic and analyze and explain any room for improvement in the methods, results, or conclusions that have been drawn (Chapter 2, 2.05, pp. 27-28).")
    End Sub
    Public Sub TopicalOrganization(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="In this portion of the paper the relevant literature should be organized topically. Your paper should be organized in a way that leads your reader to a logical next step(s) or conclusion(s) (Chapter 2, 2.05, p. 28).")
    End Sub
    Public Sub IntroductionContext(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The introduction should position your paper relative to others' previous work.")
    End Sub
    Public Sub IntroductionImportance(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The introduction needs to make a case for the importance of your paper.")
    End Sub
    ''' <summary>
    ''' Ribbon callbacks are matched by exact name, so changing the spelling of this or any other
    ''' handler name requires the same change in the ribbon markup.
    ''' </summary>
    Public Sub IntorductionCompelling(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The introduction should help readers understand why they should read your paper.")
    End Sub
    Public Sub IntroductionFramework(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The introduction should provide readers a framework for understanding the rest of the paper.")
    End Sub
    ''' <summary>
    ''' The TooLong and TooShort handlers are a matching pair that differ only in their sentences,
    ''' so a reviewer can choose the one that fits.
    ''' </summary>
    Public Sub IntrroductionTooLong(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The introduction is too long. Focus on the main points of the paper. This will help guide readers through your paper.")
    End Sub
    Public Sub IntrroductionTooShort(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="The introduction is too short. Be sure to include the main points of your paper in the introduction. This will help guide readers through your paper.")
    End Sub
    ''' <summary>
    ''' This is the last fixed-text handler. Like the others it ignores the control argument, which
    ''' only InsertCustomComment and the forwarding callbacks use.
    ''' </summary>
    Public Sub IntroMultipleExperiments(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText(text:="A paper that discusses multiple experiments should reflect the same organized structure as a single-study research paper and should be split into two sections labeled Test or Experiment 1 and Test or Experiment 2 (Chapter 2, 2.09, p. 36).")
    End Sub

#End Region

End Class
