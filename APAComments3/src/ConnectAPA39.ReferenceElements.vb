' Inserts canned APA reference-list feedback into a Word document. Each ribbon button callback
' here attaches a new comment to the current selection and types one fixed sentence about how a
' reference-entry element should be written. The methods keep no state of their own beyond the
' class's applicationObject field, and none calls another. Within each method the order is fixed:
' the comment is created first, so the typed wording becomes the comment's body instead of the
' document text. The chapter, section and page citations inside the strings are plain text and are
' not looked up or checked anywhere.
Option Explicit On

Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports Office = Microsoft.Office.Core
Imports System.Reflection
Imports System.Web
Imports System.IO
Imports System.Security
Imports CustomComments
Imports System.Drawing
Partial Public Class ConnectAPA39
    Implements Extensibility.IDTExtensibility2, IRibbonExtensibility, CustomComments.IComments

#Region "APA"


    ''' <summary>
    ''' Ribbon onAction callback. Office finds it by name through the ribbon markup, so renaming it
    ''' breaks the matching button. The control argument is not read, because each button has its
    ''' own method.
    ''' </summary>
    Public Sub RefRefNoAuthor(ByVal control As Office.IRibbonControl)
        ' Creates an empty comment anchored on whatever range the user selected. Word then moves
        ' the insertion point into that new comment, which the TypeText call below depends on.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' If Comments.Add throws, this line never runs, so no guidance text is typed without a
        ' comment to hold it.
        applicationObject.Selection.TypeText("In works with no author, the title takes the author position (Chapter 6, 6.23, p. 183).")
    End Sub

    ''' <summary>
    ''' Follows the same two-step pattern as every method in this region. Only the message changes:
    ''' here an edited book puts its editors in the author position.
    ''' </summary>
    Public Sub RefAuthorEditors(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The wording, the parenthetical example and the section reference are all typed
        ' literally. Nothing in the string is italicized or otherwise formatted.
        applicationObject.Selection.TypeText("When referencing an edited book (not a chapter in an edited book) the editors of the book should take the place of the author name (Walker, A. B. (Ed.) (Chapter 6, 6.27, p. 184).")
    End Sub

    ''' <summary>
    ''' Date feedback is split between this method and the next five. Each one covers a single case:
    ''' placement, periodical dates, meetings, in press, no date, and the period after the date.
    ''' </summary>
    Public Sub RefDate(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Section references are embedded in the string itself. If the cited numbering changes,
        ' each affected string has to be edited by hand.
        applicationObject.Selection.TypeText("The publication date should follow the author(s) in the reference in parentheses (e.g., Walker, A. (2010) (Chapter 6, 6.28, p. 185); (Chapter 7 gives specific examples).")
    End Sub

    ''' <summary>
    ''' Differs from RefDate only in asking for month and day inside the date parentheses. Both cite
    ''' the same section.
    ''' </summary>
    Public Sub RefDateMagazinesNewspapers(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For magazines and newspapers, the exact date (year, month and day (if available)) should be included in the date parentheses (e.g., Walker, A. (2010, January 12)) (Chapter 6, 6.28, p. 185); (Chapter 7 gives specific examples).")

    End Sub

    ''' <summary>
    ''' Covers meetings and symposia, which need year and month. It cites a Chapter 7 section rather
    ''' than the Chapter 6 one used by the other date messages.
    ''' </summary>
    Public Sub RefMeetingsandSymposia(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The date for meetings and symposia should include the year and month of the meeting (Chapter 7, 7.04, p. 206).")
    End Sub

    ''' <summary>
    ''' 'in press' is quoted with single quotes. This keeps the VB string literal free of doubled
    ''' double-quote escapes, and the same convention is used in the other strings that quote words.
    ''' </summary>
    Public Sub RefDateInpress(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For a work that has been accepted for publication but has yet to be published use the words 'in press' in place of the date (e.g., Walker, A. (in press)) (Chapter 6, 6.28, p. 185).")


    End Sub

    ''' <summary>
    ''' RefNoDate gives the general n. d. rule. DateisMissing repeats the idea in website wording,
    ''' and the two strings space the abbreviation differently.
    ''' </summary>
    Public Sub RefNoDate(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Place n. d. in the date parentheses when no date is available (Chapter 6, 6.28, p. 185).")


    End Sub

    ''' <summary>
    ''' Covers only the punctuation that follows the date element. The other date methods deal with
    ''' the date's content.
    ''' </summary>
    Public Sub RefDatePeriod(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("There should be a period after the date parentheses (Chapter 6, 6.28, p. 185).")
    End Sub

    ''' <summary>
    ''' Start of the DOI group. DOI says an electronic source needs either 'Retrieved from' or a
    ''' DOI. DOIFormat says how to write the DOI. The three NoDOI methods say what goes after
    ''' 'Retrieved from' when no DOI exists.
    ''' </summary>
    Public Sub DOI(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Electronic sources should always contain 'Retrieved from' or a DOI (Chapter 7, 7.11, pp. 214-215).")

    End Sub

    ''' <summary>
    ''' The example address is typed as ordinary characters in the comment body, like the rest of
    ''' the message.
    ''' </summary>
    Public Sub DOIFormat(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The DOI should include the URL and the DOI (e.g., http://dx.doi.org/10.1037/h0079345).")

    End Sub

    Public Sub NoDOI(ByVal control As Office.IRibbonControl)

        'When there is no DOI available for an article in a periodical, provide a URL to the periodical homepage immediately following the words "Retrieved from" in place of the DOI.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When there is no DOI available for an article in a periodical, provide a URL to the periodical homepage immediately following the words 'Retrieved from' in place of the DOI.")


    End Sub

    ''' <summary>
    ''' NoDOI2 asks for the source's own URL, while NoDOI asks for the periodical homepage. Apart
    ''' from that, the two sentences share their structure.
    ''' </summary>
    Public Sub NoDOI2(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For this source, provide a URL to the source immediately following the words 'Retrieved from' in place of the DOI.")



    End Sub

    ''' <summary>
    ''' NoDOI3 points the reader to the provider or publisher instead of the source itself. It is
    ''' the third variant of the same 'Retrieved from' rule.
    ''' </summary>
    Public Sub NoDOI3(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For this source, provide a URL to the source provider or publisher immediately following the words 'Retrieved from' in place of the DOI.")

    End Sub

    ''' <summary>
    ''' From here through TitleisMissing, the messages cover web sources that lack an author, a date
    ''' or a title. Each one names the reference-entry element to fill in.
    ''' </summary>
    Public Sub AuthorisMissing(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When there is no author for a website, substitute the title of the piece followed by a description of the form in brackets (e.g., [Blog Post]) for the author element of the reference entry.")


    End Sub

    ''' <summary>
    ''' Pairs with ApproximateDate, split on whether a date can be estimated. Use n.d. when it
    ''' cannot be estimated, and ca. plus the year in brackets when it can.
    ''' </summary>
    Public Sub DateisMissing(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When there is no date for the website and there is no way to discern an approximate date of the work, use (n.d.) for the date element of the reference entry.")


    End Sub

    ''' <summary>
    ''' Only the guidance text differs from DateisMissing. Choosing between the two cases is left
    ''' entirely to the reviewer who presses the button.
    ''' </summary>
    Public Sub ApproximateDate(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When there is no date for the website but you can reasonably approximate a date, use ca. followed by the year in brackets for the date element of the reference entry.")


    End Sub

    ''' <summary>
    ''' Uses brackets the same way as AuthorisMissing and UseBrackets. A bracketed description
    ''' stands in for the missing element.
    ''' </summary>
    Public Sub TitleisMissing(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When the title is missing, describe the document in brackets for the title element of the reference entry.")


    End Sub


    ''' <summary>
    ''' The example form labels are typed in square brackets as plain text. The italic title the
    ''' message refers to is not formatted here.
    ''' </summary>
    Public Sub UseBrackets(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use brackets to define the form (e.g., [Blog post] or [Audio file]) immediately following the italicized title of the electronic resource in the title element of the reference entry.")

    End Sub

    ''' <summary>
    ''' FacebookPage, FacebookNote, StreamingVideo, TwitterUpdate and Tweet2 type the same sentence
    ''' with only the source type swapped. The shared wording is repeated in each string rather than
    ''' built from a common piece.
    ''' </summary>
    Public Sub FacebookPage(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For a Facebook page use brackets in the author element for the username immediately following the author name.")


    End Sub

    ''' <summary>
    ''' Same username-in-brackets rule as FacebookPage, applied to a note.
    ''' </summary>
    Public Sub FacebookNote(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For a Facebook note use brackets in the author element for the username immediately following the author name.")


    End Sub

    ''' <summary>
    ''' Applies the social-media username rule to streaming video.
    ''' </summary>
    Public Sub StreamingVideo(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For a streaming video use brackets in the author element for the username immediately following the author name.")

    End Sub

    ''' <summary>
    ''' TwitterUpdate and Tweet2 both give the username rule for Twitter content. They differ only
    ''' in the noun used.
    ''' </summary>
    Public Sub TwitterUpdate(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For a Twitter update use brackets in the author element for the username immediately following the author name.")


    End Sub

    Public Sub Tweet2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For a Tweet use brackets in the author element for the username immediately following the author name.")

    End Sub

    ''' <summary>
    ''' Unlike the other missing-author messages, this one puts the bracketed description in the
    ''' title element. Its example lists form, game name, producer and date in that order.
    ''' </summary>
    Public Sub VideoGameReviewAUthorElement(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When there is no author for a review of a video game provide the form, the video game name, the producer, and the copyright date in brackets (e.g., [Review of the video game Zombie Speedsters, produced by GameWorld, 2009]) in the title element of the reference entry.")


    End Sub

    ''' <summary>
    ''' Requires the database identifier after the period that ends the Retrieved from statement.
    ''' The example shows the accession-number form.
    ''' </summary>
    Public Sub AbstractasSecondarySource(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using an abstract as a secondary source identify the unique database identifier (e.g., accession number) of the source immediately following the period after the Retrieved from statement (e.g., ((Accession No. 8111202963)).")

    End Sub

    ''' <summary>
    ''' The longest message. It combines the document-type rule shared with DissertationWeb and
    ''' DissertationInstitutionalDatabase with the database-identifier rule used by
    ''' AbstractasSecondarySource.
    ''' </summary>
    Public Sub MastersThesisCommercialDatabase(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a master's thesis or doctoral dissertation from a commercial database, identify the type of document in parentheses (e.g., Master's thesis) immediately following the title. In addition, provide the unique database identifier in parentheses (e.g., accession number) of the source immediately following the period after the Retrieved from statement (e.g., Accession No. 8111202963).")



    End Sub

    ''' <summary>
    ''' Web dissertations get only the document-type rule, with no identifier. In this message, that
    ''' is the only difference from the commercial-database case.
    ''' </summary>
    Public Sub DissertationWeb(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a master's thesis or doctoral dissertation from the web identify the type of document in parentheses (e.g., Master's thesis) immediately following the title.")

    End Sub

    ''' <summary>
    ''' Same sentence as DissertationWeb except for naming an institutional database as the source.
    ''' </summary>
    Public Sub DissertationInstitutionalDatabase(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a master's thesis or doctoral dissertation from an institutional database identify the type of document in parentheses (e.g., Master's thesis) immediately following the title.")


    End Sub

    ''' <summary>
    ''' Uses the same identifier-after-Retrieved-from placement as AbstractasSecondarySource, with a
    ''' different example identifier.
    ''' </summary>
    Public Sub SelfArchivedworkfromERIC(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a self-archived work source identify the unique database identifier in parentheses (e.g., ED654321) immediately following the period after the Retrieved from statement.")


    End Sub

    ''' <summary>
    ''' Places the original publication date after the retrieved from statement.
    ''' MusicRecordingrepublished uses the same position for the recording date.
    ''' </summary>
    Public Sub RepublishedBook(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a republished book, provide the original publication date (e.g., Original work published 1891) immediately following the retrieved from statement.")


    End Sub

    ''' <summary>
    ''' GovernmentReport, IntergovernmentalReport and InstitutionalArchive all put a report
    ''' identifier in parentheses right after the title. They differ only in the source kind and the
    ''' example number.
    ''' </summary>
    Public Sub GovernmentReport(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a government report source identify the unique report identifier in parentheses (e.g., DOE Publication No. 654321) immediately following the title in the title element.")


    End Sub

    ''' <summary>
    ''' The typed message covers nongovernmental organization reports, whatever the method name
    ''' suggests.
    ''' </summary>
    Public Sub IntergovernmentalReport(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a nongovernmental organization report as a source identify the unique report identifier in parentheses (e.g., Report No. 654321) immediately following the title in the title element.")


    End Sub

    Public Sub InstitutionalArchive(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a report from an institutional archive as a source identify the unique report identifier in parentheses (e.g., Report No. 654321) immediately following the title in the title element.")


    End Sub

    ''' <summary>
    ''' The media group: MotionPicture2, TelevisionSeries2, TelevisionSeries3, RadioSeries,
    ''' RadioSeries2 and AudioPodcast. All ask for roles in parentheses after each name in the
    ''' author element.
    ''' </summary>
    Public Sub MotionPicture2(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a motion picture as a source identify the roles in parentheses (e.g., Director or Producer) immediately following the each name in the author element.")

    End Sub

    Public Sub MusicRecordingrepublished(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a republished music recording, provide the recording date if different from the copyright date immediately following the Retrieved from statement.")


    End Sub

    ''' <summary>
    ''' Whole-series message. TelevisionSeries3 covers a single episode and adds a producer
    ''' sentence.
    ''' </summary>
    Public Sub TelevisionSeries2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using an entire television series as a source identify the roles in parentheses (e.g., Creator or Producer) immediately following the each name in the author element.")


    End Sub

    ''' <summary>
    ''' The episode message has a second sentence about the producer role. The string ends with a
    ''' trailing space, which is typed into the comment as written.
    ''' </summary>
    Public Sub TelevisionSeries3(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a single episode of a television series as a source identify the roles in parentheses (e.g., Writer or Director) immediately following the each name in the author element. In addition, identify the role of the producer (e.g., Executive Producer) before the Retrieved from element. ")

    End Sub

    ''' <summary>
    ''' Mirrors TelevisionSeries2 for radio, with identical role examples.
    ''' </summary>
    Public Sub RadioSeries(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using an entire radio series as a source identify the roles in parentheses (e.g., Creator or Producer) immediately following the each name in the author element.")

    End Sub

    ''' <summary>
    ''' Mirrors TelevisionSeries3 for a radio episode, including the two-sentence text and its
    ''' trailing space.
    ''' </summary>
    Public Sub RadioSeries2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a single episode of a radio series as a source identify the roles in parentheses (e.g., Writer or Director) immediately following the each name in the author element. In addition, identify the role of the producer (e.g., Executive Producer) before the Retrieved from element. ")

    End Sub

    ''' <summary>
    ''' Uses the same role examples as MotionPicture2, applied to podcasts.
    ''' </summary>
    Public Sub AudioPodcast(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a podcast as a source identify the roles in parentheses (e.g., Director or Producer) immediately following the each name in the author element.")


    End Sub

    ''' <summary>
    ''' Software and MobileApp differ only in the bracketed form label placed after the title.
    ''' </summary>
    Public Sub Software(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using software as a source identify the form in brackets (e.g., [Computer software]) immediately following the title in the title element of the reference entry.")

    End Sub

    ''' <summary>
    ''' The bracketed label in the example is the text the reader is told to add. It is not inserted
    ''' into the reference itself.
    ''' </summary>
    Public Sub MobileApp(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using a mobile app as a source identify the form in brackets (e.g., [Mobile application software]) immediately following the title in the title element of the reference entry.")

    End Sub

    ''' <summary>
    ''' Start of the italics group. The periodical and book messages cite Chapter 6, while paper,
    ''' poster and symposium titles cite Chapter 7.
    ''' </summary>
    Public Sub ItalicsJournalTitle(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The periodical title should be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")

    End Sub

    ''' <summary>
    ''' Limited to papers and posters outside a symposium. Symposium titles have their own button
    ''' below.
    ''' </summary>
    Public Sub PaperandPosterTitles(ByVal control As Office.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Paper and poster titles presented at meetings that are not a part of a symposium should be in italics (Chapter 7, 7.04, p. 206).")

    End Sub


    ''' <summary>
    ''' Gives symposium titles the same italics rule as stand-alone papers, as a separate comment.
    ''' </summary>
    Public Sub SymposiumTitles(ByVal control As Office.IRibbonControl)
        'Symposium titles should be in italics (Chapter 7, 7.04, p. 206).

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Symposium titles should be in italics (Chapter 7, 7.04, p. 206).")

    End Sub

    ''' <summary>
    ''' Last callback in the region. It covers book and report titles with the same Chapter 6
    ''' reference as ItalicsJournalTitle.
    ''' </summary>
    Public Sub ItalicsBookTitle(ByVal control As Office.IRibbonControl)


        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Book and report titles should be in italics (Chapter 6, 6.30, p. 186; Chapter 7 gives specific examples).")

    End Sub

#End Region


End Class
