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

        #endregion
    }
}
