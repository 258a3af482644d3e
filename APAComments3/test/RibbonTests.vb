Imports Microsoft.Office.Core
Imports Xunit

''' <summary>
''' Checks the ribbon XML against the add-in's public methods by reflection, in both directions.
''' </summary>
Public Class RibbonTests
    Private Shared ReadOnly CallbackNames As String() = {"onLoad", "loadImage", "onAction", "getLabel", "getVisible", "getEnabled", "getContent"}

    Private Shared Function RibbonAttributes(addIn As ConnectAPA39) As IEnumerable(Of XAttribute)
        ' Parses the XML returned for a Word document and flattens the attributes of every
        ' element.
        Return XDocument.Parse(addIn.GetCustomUI("Microsoft.Word.Document")).Descendants().Attributes()
    End Function

    <Fact>
    Public Sub RibbonBindsEveryCallbackAndImage()
        Dim addIn As New ConnectAPA39()
        Dim attributes = RibbonAttributes(addIn)
        Dim methods = GetType(ConnectAPA39).GetMethods()

        ' Each callback named in the XML must exist as a method; only the name is matched, not the
        ' signature.
        For Each callback In attributes.Where(Function(a) CallbackNames.Contains(a.Name.LocalName))
            Assert.Contains(callback.Value, methods.Select(Function(m) m.Name))
        Next
        ' Conversely, every public Sub taking one IRibbonControl must be bound by some onAction,
        ' so a new handler left out of the XML fails here.
        Dim handlers = methods.Where(Function(m) m.ReturnType Is GetType(Void) AndAlso m.GetParameters().Length = 1 AndAlso
                                         m.GetParameters()(0).ParameterType Is GetType(IRibbonControl)).Select(Function(m) m.Name)
        Assert.Empty(handlers.Except(attributes.Where(Function(a) a.Name.LocalName = "onAction").Select(Function(a) a.Value)))
        For Each image In attributes.Where(Function(a) a.Name.LocalName = "image")
            Using bitmap = addIn.LoadImage(image.Value)
                Assert.True(bitmap.Width > 0, image.Value)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub TrialGatesEveryControlButTheLinks()
        Dim attributes = RibbonAttributes(New ConnectAPA39())
        ' A control counts as gated if it or any ancestor uses EnableButton for getEnabled, so a
        ' gate on a group covers its children.
        Dim gated = Function(e As XElement) e.AncestorsAndSelf().Any(Function(a) a.@getEnabled = "EnableButton")

        For Each action In attributes.Where(Function(a) a.Name.LocalName = "onAction")
            Dim isLink = {"share", "suggest", "help"}.Any(Function(prefix) action.Value.StartsWith(prefix))
            ' The <> acts as an exclusive or: links must be ungated and every other action gated.
            Assert.True(gated(action.Parent) <> isLink, action.Value)
        Next
        For Each menu In attributes.Where(Function(a) a.Name.LocalName = "getContent")
            Assert.True(gated(menu.Parent), menu.Parent.@id)
        Next
        ' A label shown by NotEnableButton must exist, visible exactly when the gated controls are
        ' disabled.
        Assert.Contains(attributes, Function(a) a.Name.LocalName = "getVisible" AndAlso a.Value = "NotEnableButton" AndAlso a.Parent.Name.LocalName = "labelControl")
    End Sub
End Class
