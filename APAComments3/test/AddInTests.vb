Imports System.IO
Imports System.Reflection
Imports CustomComments
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Word
Imports Xunit

' The add-in reads the grader's library file when it is created, so no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Stands in for the control Office passes to ribbon callbacks; the handlers under test are given
''' only an Id, while Context and Tag stay Nothing.
''' </summary>
Friend Class RibbonControl
    Implements IRibbonControl

    Public Sub New(id As String)
        Me.Id = id
    End Sub

    Public ReadOnly Property Id As String Implements IRibbonControl.Id
    Public ReadOnly Property Context As Object Implements IRibbonControl.Context
    Public ReadOnly Property Tag As String Implements IRibbonControl.Tag
End Class

Public Class AddInTests
    ''' <summary>
    ''' Phrase occurs exactly once in Paper, so IndexOf finds the one place the selection and the
    ''' expected comment scope can be.
    ''' </summary>
    Private Const Paper As String = "The results were significant. We discuss them below."
    Private Const Phrase As String = "were significant"

    ''' <summary>Opens the paper in Word with the phrase selected and loads the add-in as Word does.</summary>
    Friend Shared Function Connect(ByRef word As Application) As ConnectAPA39
        word = New Application(Paper)
        word.Selection.SetRange(Paper.IndexOf(Phrase), Paper.IndexOf(Phrase) + Phrase.Length)
        Dim addIn As New ConnectAPA39()
        ' Connects in startup mode and passes Nothing for both the add-in instance and the custom
        ' arguments.
        addIn.OnConnection(word, Extensibility.ext_ConnectMode.ext_cm_Startup, Nothing, Nothing)
        Return addIn
    End Function

    ''' <summary>
    ''' Single fails unless there is exactly one comment. The checks then require that the comment
    ''' is anchored on the phrase, that its text matches exactly, and that the body text is
    ''' unchanged.
    ''' </summary>
    Private Shared Sub AssertOneComment(word As Application, text As String)
        Dim comment As Comment = word.ActiveDocument.Comments.Single()
        Assert.Equal(Phrase, comment.Scope.Text)
        Assert.Equal(text, comment.Range.Text)
        Assert.Equal(Paper, word.ActiveDocument.Content.Text)
    End Sub

    <Fact>
    Public Sub FeedbackHandlersPutTheirTextAsACommentOnTheSelection()
        Dim word As Application = Nothing
        Connect(word).Header(New RibbonControl("Header"))
        AssertOneComment(word, "The title page should include a running head, which is a shortened title at the top of the page and is flush left in the header on the title page (Chapter 8, 8.03, p. 229) (Figure 2.1, p. 41).")

        ' Calls this handler through the IComments interface rather than through the class.
        CType(Connect(word), IComments).Bold1(New RibbonControl("Bold1"))
        AssertOneComment(word, "Bold.")

        Connect(word).Software(New RibbonControl("Software"))
        AssertOneComment(word, "When using software as a source identify the form in brackets (e.g., [Computer software]) immediately following the title in the title element of the reference entry.")

        Connect(word).MobileApp(New RibbonControl("MobileApp"))
        AssertOneComment(word, "When using a mobile app as a source identify the form in brackets (e.g., [Mobile application software]) immediately following the title in the title element of the reference entry.")
    End Sub

    <Fact>
    Public Sub SummaryRemarkIsTypedInPlaceOfTheSelection()
        Dim word As Application = Nothing
        Connect(word).GoodAPA(New RibbonControl("GoodAPA"))

        ' The remark, with its trailing space, must replace the selected phrase in the body, and
        ' no comment may be created.
        Assert.Equal(Paper.Replace(Phrase, "You did a great job using proper APA format throughout this paper which made it easier to read and understand the manuscript. "), word.ActiveDocument.Content.Text)
        Assert.Equal(0, word.ActiveDocument.Comments.Count)
    End Sub

    <Fact>
    Public Sub TrialHasExpired()
        Dim word As Application = Nothing
        Dim addIn = Connect(word)

        ' With no control given, the two callbacks must disagree: the gate reports disabled and
        ' its inverse reports true.
        Assert.False(addIn.EnableButton(Nothing))
        Assert.True(addIn.NotEnableButton(Nothing))
    End Sub

    <Fact>
    Public Sub GradersCommentsAreServedAsMenusAndInserted()
        ' Builds the library tree. Items with Nothing as text act as menus, "-" is a separator,
        ' and a bare CommentItem() is an empty entry.
        Dim menu As New CommentItem("Menu", Nothing)
        Dim deeper As New CommentItem("Deeper", Nothing)
        deeper.CommentItems.Add(New CommentItem("Deepest", "Deepest text"))
        menu.CommentItems.AddRange({New CommentItem("Child", "Child text"), New CommentItem("-", Nothing), New CommentItem(), deeper})
        Dim library As New CommentItem()
        library.CommentItems.AddRange({menu, New CommentItem("Comment", "Comment text"), New CommentItem("-", Nothing), New CommentItem()})
        ' The library file, where Comments reads it.
        Dim libraryFile = CStr(GetType(CustomComments.Comments).GetField("CommentsConfigPath", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing))
        ' The library must be on disk before Connect, so the folder is created first in case it
        ' does not exist.
        Directory.CreateDirectory(Path.GetDirectoryName(libraryFile))
        File.WriteAllText(libraryFile, Utf8Serializer.Serialize(library))
        Try
            Dim word As Application = Nothing
            Dim addIn = Connect(word)

            ' Each root slot is expected to show either its item_ form or its button_ form,
            ' depending on whether the entry is a menu or a comment.
            Assert.True(addIn.RootMenuGetVisible(New RibbonControl("item_0")))
            Assert.True(addIn.RootMenuGetVisible(New RibbonControl("button_1")))
            Assert.False(addIn.RootMenuGetVisible(New RibbonControl("button_0")))
            Assert.Equal("Menu", addIn.RootMenuGetLabel(New RibbonControl("item_0")))
            Assert.Equal("Comment", addIn.RootMenuGetLabel(New RibbonControl("button_1")))
            ' The empty root entry at index 1 yields an empty label.
            Assert.Equal("", addIn.RootMenuGetLabel(New RibbonControl("item_1")))

            ' The content XML for the root menu is checked. The empty child produces no element,
            ' so the three elements come from Child, the separator and Deeper, with ids prefixed
            ' by an underscore.
            Dim content = XElement.Parse(addIn.RootMenuGetContent(New RibbonControl("item_0")))
            Dim ns As XNamespace = "http://schemas.microsoft.com/office/2006/01/customui"
            Assert.Equal(ns + "menu", content.Name)
            Assert.Equal({"button _item_0 InsertCustomComment", "menuSeparator _item_1 ", "dynamicMenu _item_2 "},
                         content.Elements().Select(Function(e) e.Name.LocalName & " " & e.@id & " " & e.@onAction))
            ' Nested menus point back to the same content callback, so deeper levels are served
            ' the same way.
            Assert.Equal("RootMenuGetContent", content.Elements().Last().@getContent)
            ' The nested id _item_3 must resolve to the deepest label.
            Assert.Equal("Deepest", addIn.RootMenuGetLabel(New RibbonControl("_item_3")))

            addIn.InsertCustomComment(New RibbonControl("button_1"))
            AssertOneComment(word, "Comment text")
        Finally
            ' The file is deleted in Finally, so a failed assertion does not leave a library
            ' behind for later tests.
            File.Delete(libraryFile)
        End Try
    End Sub
End Class
