using Microsoft.Office.Core;

namespace CustomComments
{
    /// <summary>
    /// Interface to work with comments.
    /// </summary>
    [System.CLSCompliant(false)]
    public interface IComments
    {
        #region -- public methods --

        /// <summary>
        /// On Ribbon loaded
        /// </summary>
        /// <param name="ribbon"></param>
        [System.CLSCompliant(false)]
        void OnRibbonLoaded(IRibbonUI ribbon);

        /// <summary>
        /// Checks comment status
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        bool RootMenuGetVisible(IRibbonControl control);

        /// <summary>
        /// Returns label of the callback
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        string RootMenuGetLabel(IRibbonControl control);

        /// <summary>
        /// Returns comment text of the callback
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        string RootMenuGetCommentText(IRibbonControl control);

        /// <summary>
        /// ribbon method
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        string RootMenuGetContent(IRibbonControl control);

        /// <summary>
        /// Edit comments
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditComments(IRibbonControl control);

        /// <summary>
        /// Inserts one of the grader's own comments
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void InsertCustomComment(IRibbonControl control);

        #endregion

        #region -- ready-made comments --

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void ProperNounsTradeNames1(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void TitlesandHeadings1(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void LeftAlign(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void Center(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void RightAlign(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void Justify(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void ClearFormatting1(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void Bold1(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void Italicize(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void Underline1(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void FontSizeBigger(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void FontSizeSmaller(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void FontFaceComplicated(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void FontFaceReRead(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void Nice(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void Good(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void Excellent(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void GreatPoint(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void Ilike(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void GoodRationale(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void NiceSentence(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void ReallyGoodWord(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void Elaborate(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditDelete(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditAddSpace(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditRemoveextraspace(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditPeriod(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditComma(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditQuestionMark(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditExclmationMark(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditColon(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditSemicolon(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditSingleQuote(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditDoubleQuotation(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditApostrophe(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditParentheses(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditBrackets(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditBraces(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditHyphen(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditEnDash(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditEmDash(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditAmpersand2(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditPercent2(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditSlash2(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditBackslash2(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditAtSymbol2(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditDollarSign2(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditAsterisk2(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditPound2(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditAngleBracket2(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void EditCaret2(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void LineIndent(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void ParagraphIndent(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void QuoteIndent(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void SingleLineSpacing(IRibbonControl control);

        /// <summary>
        /// Puts a ready-made comment on the selection
        /// </summary>
        /// <param name="control"></param> 
        [System.CLSCompliant(false)]
        void DoubleLineSpacing(IRibbonControl control);

        #endregion
    }
}
