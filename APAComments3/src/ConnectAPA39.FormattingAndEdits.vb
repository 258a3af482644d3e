Option Strict Off
Option Explicit On

Imports System
Imports Extensibility
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Core
Imports CustomComments

Partial Public Class ConnectAPA39
    Implements IComments
    Implements Extensibility.IDTExtensibility2
    Implements Microsoft.Office.Core.IRibbonExtensibility

#Region "Comments"

    ''' <summary>
    ''' The control argument is never read here or in any handler below. It exists only to match the
    ''' IComments member signature. Each button therefore gets its own method, and its message text
    ''' lives only in that method's TypeText call.
    ''' </summary>
    Public Sub ProperNounsTradeNames1(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                    Implements CustomComments.IComments.ProperNounsTradeNames1

        ' Order matters here. Comments.Add moves the insertion point into the new comment, so the
        ' TypeText that follows writes the comment body. If the lines were swapped, TypeText would
        ' act on the student's selection and, with Word's default settings, replace the selected
        ' text in the paper.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The string is typed as-is into the comment. Changing the wording affects only comments
        ' added afterward, never ones already in a document.
        applicationObject.Selection.TypeText("Capitalization is required for major words in proper nouns and trade names.")

    End Sub

    ''' <summary>
    ''' Like ProperNounsTradeNames1, this handler anchors the note to whatever Selection.Range spans
    ''' when the button is clicked. A selection that covers several headings gets one comment across
    ''' the whole span, not one per heading.
    ''' </summary>
    Public Sub TitlesandHeadings1(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.TitlesandHeadings1

        ' Nothing here catches errors. If Word refuses the comment, for example in a protected
        ' document, Comments.Add throws, TypeText never runs, and the exception goes back to the
        ' ribbon call.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' By this point, Selection no longer refers to the student's text, because Comments.Add
        ' moved it into the new comment. This second read of applicationObject.Selection therefore
        ' reaches the comment body. If Selection.Range were captured before Add and the words
        ' written to that Range, they would go into the paper instead.
        applicationObject.Selection.TypeText("Capitalization is required in major words of titles and headings.")

    End Sub
    ''' <summary>
    ''' The alignment handlers only describe the fix in a comment. None of them changes the
    ''' paragraph's alignment, so the student's layout stays as submitted.
    ''' </summary>
    Public Sub LeftAlign(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.LeftAlign

        ' After TypeText, the insertion point stays at the end of the typed sentence inside the
        ' comment. Whatever the grader types next is appended to this comment's body rather than
        ' to the paper.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Ensure that text is left-aligned.")

    End Sub
    ''' <summary>
    ''' Center, RightAlign and Justify have the same two calls as LeftAlign; only the sentence
    ''' differs. None of them reads ParagraphFormat.Alignment, so the comment is added even when the
    ''' text already has the alignment the message asks for.
    ''' </summary>
    Public Sub Center(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.Center

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Center this text.")

    End Sub
    Public Sub RightAlign(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.RightAlign

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Right-align this text.")

    End Sub
    Public Sub Justify(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.Justify

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Apply full justification to this text.")

    End Sub
    ''' <summary>
    ''' The message asks for all formatting to be removed, but the handler calls nothing that clears
    ''' formatting. Fonts, sizes and bold in the selection stay as they are until the student
    ''' changes them.
    ''' </summary>
    Public Sub ClearFormatting1(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.ClearFormatting1

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Please remove all formatting (different font faces, sized, bold, etc.) from this text.")

    End Sub
    ''' <summary>
    ''' Bold1, Italicize and Underline1 also leave the selection's formatting untouched; the note
    ''' tells the student what to apply. The Implements clause, not the method name, binds each
    ''' handler to its IComments member. A method can be renamed as long as the clause still names
    ''' the same member.
    ''' </summary>
    Public Sub Bold1(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.Bold1

        ' The single typed word is the whole comment body. It says nothing about which text needs
        ' bolding, so the comment's anchor range is the only thing that tells the student where.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Bold.")

    End Sub
    Public Sub Italicize(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.Italicize

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Italicize.")

    End Sub
    ''' <summary>
    ''' Underline1 names no underline style. The handler types the word and leaves the selection's
    ''' Font.Underline setting as it was.
    ''' </summary>
    Public Sub Underline1(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.Underline1

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Underline.")

    End Sub
    ''' <summary>
    ''' FontSizeBigger does not read Font.Size from the selection or from the text around it. The
    ''' comparison is left to the student, and the handler suggests no size value.
    ''' </summary>
    Public Sub FontSizeBigger(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.FontSizeBigger

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Increase the size of this selection to differentiate it from the surrounding text.")

    End Sub
    ''' <summary>
    ''' FontSizeSmaller differs from FontSizeBigger only in the first word of its message. A wording
    ''' change to one does not carry over to the other, because each keeps its own literal.
    ''' </summary>
    Public Sub FontSizeSmaller(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.FontSizeSmaller

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Decrease the size of this selection to differentiate it from the surrounding text.")

    End Sub
    Public Sub FontFaceComplicated(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.FontFaceComplicated

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Typed text is not checked against the fonts installed on the machine; the font name is
        ' only words in the comment body.
        applicationObject.Selection.TypeText("This font is too complicated or fancy for use in an academic paper. Please select a more appropriate font, such as Times New Roman.")

    End Sub
    ''' <summary>
    ''' FontFaceReRead covers the same problem as FontFaceComplicated but points to the assignment
    ''' instructions instead of naming a font. Neither handler reads Font.Name, so the grader
    ''' chooses which message applies.
    ''' </summary>
    Public Sub FontFaceReRead(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.FontFaceReRead

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Your font appears to be incorrect. Please re-read the assignment instructions to correct this error.")

    End Sub
    Public Sub Nice(ByVal control As Microsoft.Office.Core.IRibbonControl) _
               Implements CustomComments.IComments.Nice

        ' A second click on the same selection adds a second identical comment. No handler looks
        ' for an existing comment on the range first.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Nice.")

    End Sub
    ''' <summary>
    ''' The praise handlers, from Nice through ReallyGoodWord, use the same two calls as the
    ''' correction handlers. Word stores praise and corrections as ordinary comments, and only the
    ''' typed text tells them apart.
    ''' </summary>
    Public Sub Good(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.Good

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Good.")

    End Sub
    Public Sub Excellent(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.Excellent

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Excellent!")

    End Sub
    Public Sub GreatPoint(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.GreatPoint

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Great point!")

    End Sub
    ''' <summary>
    ''' The message is in the first person. Word records the comment's author from its own user
    ''' settings, not from anything set in this handler.
    ''' </summary>
    Public Sub Ilike(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.Ilike

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("I really like this!")

    End Sub
    Public Sub GoodRationale(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.GoodRationale

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Good line of thinking.")

    End Sub
    Public Sub NiceSentence(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.NiceSentence

        ' Nothing checks that the selection is a sentence. The comment attaches to whatever range
        ' is selected, even a single word or a collapsed cursor.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Nice sentence.")

    End Sub
    Public Sub ReallyGoodWord(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.ReallyGoodWord

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Really good word choice!")

    End Sub

    ''' <summary>
    ''' When the selection is collapsed to a cursor, Comments.Add anchors the comment at that point.
    ''' This suits the "here" prompts that follow, which mark a position rather than a span of text.
    ''' </summary>
    Public Sub Elaborate(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.Elaborate

        ' The message refers to "this", so it reads the same whether the comment is anchored to a
        ' selected passage or to a single point.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Elaborate on this a bit more.")

    End Sub
    ''' <summary>
    ''' Only a request is recorded, and the selected text is not deleted. Comments.Add runs before
    ''' any typing, so TypeText cannot overwrite the selection either.
    ''' </summary>
    Public Sub EditDelete(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.EditDelete

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Delete.")

    End Sub
    ''' <summary>
    ''' No space character is inserted into the paper. With a collapsed selection, the comment just
    ''' marks the gap where the space belongs. EditRemoveextraspace below likewise leaves the extra
    ''' space in place.
    ''' </summary>
    Public Sub EditAddSpace(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                        Implements CustomComments.IComments.EditAddSpace

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Add a space here.")

    End Sub
    Public Sub EditRemoveextraspace(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.EditRemoveextraspace

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("There is an unnecessary space here; delete it.")

    End Sub
    ''' <summary>
    ''' The punctuation handlers from EditPeriod to EditEmDash name the mark in words rather than
    ''' typing the character itself. Nothing is added to the paper, and the comment holds only the
    ''' sentence.
    ''' </summary>
    Public Sub EditPeriod(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.EditPeriod

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a period here.")

    End Sub
    Public Sub EditComma(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.EditComma

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a comma here.")

    End Sub
    Public Sub EditQuestionMark(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.EditQuestionMark

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a question mark here.")

    End Sub
    Public Sub EditExclmationMark(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                        Implements CustomComments.IComments.EditExclmationMark

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an exclamation mark here.")

    End Sub
    Public Sub EditColon(ByVal control As Microsoft.Office.Core.IRibbonControl) _
               Implements CustomComments.IComments.EditColon

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a colon here.")

    End Sub
    Public Sub EditSemicolon(ByVal control As Microsoft.Office.Core.IRibbonControl) _
               Implements CustomComments.IComments.EditSemicolon

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a semicolon here.")

    End Sub
    Public Sub EditSingleQuote(ByVal control As Microsoft.Office.Core.IRibbonControl) _
               Implements CustomComments.IComments.EditSingleQuote

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a single quotation mark here.")

    End Sub
    ''' <summary>
    ''' The literal contains no quotation-mark character, so no escaping is needed. Putting an
    ''' actual double quote in a message would require writing it as two double quotes inside the VB
    ''' string.
    ''' </summary>
    Public Sub EditDoubleQuotation(ByVal control As Microsoft.Office.Core.IRibbonControl) _
               Implements CustomComments.IComments.EditDoubleQuotation

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a double quotation mark here.")

    End Sub
    Public Sub EditApostrophe(ByVal control As Microsoft.Office.Core.IRibbonControl) _
               Implements CustomComments.IComments.EditApostrophe

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an apostrophe here.")

    End Sub
    Public Sub EditParentheses(ByVal control As Microsoft.Office.Core.IRibbonControl) _
               Implements CustomComments.IComments.EditParentheses

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use parentheses here.")

    End Sub
    Public Sub EditBrackets(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.EditBrackets

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use brackets here.")

    End Sub
    Public Sub EditBraces(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.EditBraces

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use braces here.")

    End Sub
    ''' <summary>
    ''' EditHyphen, EditEnDash and EditEmDash let the grader tell the three dash lengths apart. Each
    ''' message uses only plain ASCII letters, so the source needs no special dash characters.
    ''' </summary>
    Public Sub EditHyphen(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.EditHyphen

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a hyphen here.")

    End Sub
    Public Sub EditEnDash(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.EditEnDash

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an en dash here.")

    End Sub
    Public Sub EditEmDash(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.EditEmDash

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an em dash here.")

    End Sub
    ''' <summary>
    ''' The trailing 2 in EditAmpersand2 through EditCaret2 matches the IComments member names in
    ''' the Implements clauses. The clauses must keep naming those members even if the methods are
    ''' renamed.
    ''' </summary>
    Public Sub EditAmpersand2(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.EditAmpersand2

        ' As with the punctuation handlers, the symbol is spelled out ("ampersand", "percent
        ' symbol" and so on) rather than typed as a character. Both the comment and the paper stay
        ' free of the symbol itself.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an ampersand here.")

    End Sub
    Public Sub EditPercent2(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.EditPercent2

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use the percent symbol here.")

    End Sub
    Public Sub EditSlash2(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.EditSlash2

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a slash here.")

    End Sub
    ''' <summary>
    ''' VB string literals have no backslash escapes. If a message ever needed the character, a
    ''' literal backslash could be written directly in the string.
    ''' </summary>
    Public Sub EditBackslash2(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.EditBackslash2

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a backslash here.")

    End Sub
    Public Sub EditAtSymbol2(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.EditAtSymbol2

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use the at symbol here.")

    End Sub
    Public Sub EditDollarSign2(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.EditDollarSign2

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a dollar sign here.")

    End Sub
    Public Sub EditAsterisk2(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.EditAsterisk2

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an asterisk here.")

    End Sub
    ''' <summary>
    ''' The message says only "pound sign". The handler types words and no symbol, so which
    ''' character is meant is left to the reader.
    ''' </summary>
    Public Sub EditPound2(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.EditPound2

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use the pound sign here.")

    End Sub
    Public Sub EditAngleBracket2(ByVal control As Microsoft.Office.Core.IRibbonControl) _
            Implements CustomComments.IComments.EditAngleBracket2

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use angle brackets here.")

    End Sub
    ''' <summary>
    ''' Every handler from EditAmpersand2 to here has the same two-call body. A change to how
    ''' comments are created has to be repeated in each one separately.
    ''' </summary>
    Public Sub EditCaret2(ByVal control As Microsoft.Office.Core.IRibbonControl) _
               Implements CustomComments.IComments.EditCaret2

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a caret here.")

    End Sub
    ''' <summary>
    ''' The indentation and line-spacing handlers report the problem and leave the paragraph format
    ''' as it is. Repeated clicks therefore add more comments but never compound a change to the
    ''' text.
    ''' </summary>
    Public Sub LineIndent(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.LineIndent

        ' LineIndent, ParagraphIndent and QuoteIndent do not read FirstLineIndent or LeftIndent.
        ' The three differ only in the noun of the message, and the grader picks the one that fits
        ' the selection.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Indent this line.")

    End Sub
    Public Sub ParagraphIndent(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                        Implements CustomComments.IComments.ParagraphIndent

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Indent this paragraph.")

    End Sub
    Public Sub QuoteIndent(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.QuoteIndent

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Indent this quote.")

    End Sub
    ''' <summary>
    ''' The handler does not check ParagraphFormat.LineSpacingRule, so the comment is added even
    ''' when the selection is already single-spaced.
    ''' </summary>
    Public Sub SingleLineSpacing(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                Implements CustomComments.IComments.SingleLineSpacing

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This section of text should be single-spaced.")

    End Sub
    ''' <summary>
    ''' When the selection spans several paragraphs with mixed spacing, one comment covers the whole
    ''' range. Nothing splits it per paragraph or reports which paragraphs differ.
    ''' </summary>
    Public Sub DoubleLineSpacing(ByVal control As Microsoft.Office.Core.IRibbonControl) _
                        Implements CustomComments.IComments.DoubleLineSpacing

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' A handler added after this one needs an IComments member for its Implements clause to
        ' name. The clause fails to compile if that member does not exist on the interface.
        applicationObject.Selection.TypeText("This section of text should be double-spaced.")

    End Sub

#End Region
End Class
