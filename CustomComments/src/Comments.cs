using System.Collections.Generic;
using System.IO;
using System.Text;
using Microsoft.Office.Core;

namespace CustomComments
{
    /// <summary>
    /// Comment library
    /// </summary>
    [System.CLSCompliant(true)]
    public class Comments
    {
        /// <summary>
        /// The library file sits directly in the local application data folder, so it is per user
        /// and per machine and shared by every instance of this class.
        /// </summary>
        private static readonly string CommentsConfigPath = Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData), "GradeAssistComments.xml");
        /// <summary/>
        public Comments()
        {
            Init();
        }
        /// <summary>
        /// Initializes comment library
        /// </summary>
        private void Init()
        {
            // Init runs again after every edit, so ids and counters are reset here first;
            // otherwise the dictionary Add calls would throw on duplicate keys and ids would keep
            // growing.
            _idDictionary.Clear();
            _currentId = 0;
            _currentIdStatic = 0;
            _root = new CommentItem();

            // Replaces the empty root set just above with the loaded file or a new tree.
            _root = ConfigHelper.LoadOrNew<CommentItem>(CommentsConfigPath);
            PopulateDictionary(_root, true);
        }

        /// <summary>
        /// Populates dictionary with comment tree
        /// </summary>
        /// <param name="commentsItem">current comment item</param>
        /// <param name="isRoot">if root is is root element or has a parent</param>
        private void PopulateDictionary(CommentItem commentsItem, bool isRoot)
        {
            // go through current items
            foreach (CommentItem subComment in commentsItem.CommentItems)
            {
                // Items with neither label nor text get no control id, so they and all their
                // descendants stay out of the menus.
                if (!subComment.IsEmpty)
                {
                    // Top-level items take the fixed item_/button_ ids the ribbon markup declares;
                    // deeper items take generated _item_ ids served through dynamic menus.
                    if (isRoot)
                    {
                        AddToStaticMenu(subComment);
                    }
                    else
                    {
                        AddToDynamicMenu(subComment);
                    }

                    // populate dictionary for current node

                    PopulateDictionary(subComment, false);
                }
            }
        }
        /// <summary>
        /// On Ribbon loaded
        /// </summary>
        /// <param name="ribbon"></param>
        [System.CLSCompliant(false)]
        public void OnRibbonLoaded(IRibbonUI  ribbon)
        {
            _ribbon = ribbon;
        }

        // CALLBACKS

        /// <summary>
        /// Checks comment status
        /// </summary>
        /// <param name="control"></param>
        /// <returns></returns>
        [System.CLSCompliant(false)]
        public bool RootMenuGetVisible(IRibbonControl control)
        {
            // A fixed top-level control is shown only while some library item holds its id, so
            // unused slots stay hidden.
            return (GetCommentItemFromDictionary(control.Id) != null);
        }

        /// <summary>
        /// Returns label of the callback
        /// </summary>
        /// <param name="control"></param>
        /// <returns></returns>
        [System.CLSCompliant(false)]
        public string RootMenuGetLabel(IRibbonControl control)
        {
            var item = GetCommentItemFromDictionary(control.Id);
            if (item != null)
            {
                return item.Label;
            }
            return string.Empty;
        }

        /// <summary>
        /// Returns comment text of the callback
        /// </summary>
        /// <param name="control"></param>
        /// <returns></returns>
        [System.CLSCompliant(false)]
        public string RootMenuGetCommentText(IRibbonControl control)
        {
            var item = GetCommentItemFromDictionary(control.Id);
            if (item != null)
            {
                return item.CommentText;
            }
            return string.Empty;
        }

        /// <summary>
        /// ribbon method
        /// </summary>
        /// <param name="control"></param>
        /// <returns></returns>
        [System.CLSCompliant(false)]
        public string RootMenuGetContent(IRibbonControl control)
        {
            var item = GetCommentItemFromDictionary(control.Id);
            if (item == null)
            {
                return string.Empty;
            }

            // The ribbon expects the content of a dynamic menu as a menu element in the customUI
            // namespace.
            var xmlNodeContent = new StringBuilder("<menu xmlns=\"http://schemas.microsoft.com/office/2006/01/customui\" >");

            foreach (CommentItem sub in item.CommentItems)
            {
                // Children without an id (empty items) are left out of the menu.
                var controlId = GetControlId(sub);
                
                if (!string.IsNullOrEmpty(controlId))
                {
                    controlId = "\"" + controlId + "\"";
                    if (sub.IsSeparator)
                    {
                        xmlNodeContent.Append("<menuSeparator id=" + controlId + " />");
                    }
                    else if (sub.IsSubmenu)
                    {
                        // Submenus point back at this same callback, so each nesting level is
                        // built only when it is opened.
                        xmlNodeContent.Append("<dynamicMenu id=" + controlId + " getLabel=\"RootMenuGetLabel\" getContent=\"RootMenuGetContent\" imageMso=\"Folder\"/>");
                    }
                    else
                    {
                        xmlNodeContent.Append("<button id=" + controlId + " getLabel=\"RootMenuGetLabel\" tag =\"RootMenuGetCommentText\" onAction=\"InsertCustomComment\" />");
                    }
                }
                
            }

            xmlNodeContent.Append("</menu>");
            return xmlNodeContent.ToString();
        }

        /// <summary>
        /// Edit comments
        /// </summary>
        /// <param name="control"></param>
        [System.CLSCompliant(false)]
        public void EditComments(IRibbonControl control)
        {
            // The editor gets the live root and the file path; reloading afterwards picks up
            // whatever was saved.
            var editorForm = new EditorForm(_root, CommentsConfigPath);
            editorForm.ShowDialog();
            Init();
            // Only fixed ids item_0 to item_19 and button_0 to button_19 are refreshed, so
            // top-level slots beyond those twenty are not invalidated.
            for (int i = 0; i < 20; i++)
            {
                _ribbon.InvalidateControl("item_" + i);
                _ribbon.InvalidateControl("button_" + i);
            }
        }
    
        #region -- Private methods --

        /// <summary>
        /// Get Id from comment item
        /// </summary>
        /// <param name="item"></param>
        /// <returns></returns>
        private string GetControlId(CommentItem item)
        {
            // Linear search by reference equality, so the cost of building a menu grows with
            // library size times child count.
            foreach (var kVp in _idDictionary)
            {
                if (kVp.Value == item)
                {
                    return kVp.Key;
                }
            }

            return string.Empty;
        }

        /// <summary>
        /// Returns comments item from id dictionary
        /// </summary>
        /// <param name="id"></param>
        /// <returns></returns>
        private CommentItem GetCommentItemFromDictionary(string id)
        {
            if (_idDictionary.ContainsKey(id))
            {
                return _idDictionary[id];
            }
            return null;
        }

        /// <summary>
        /// Adds item to dynamic menu
        /// </summary>
        /// <param name="item"></param>
        private string AddToDynamicMenu(CommentItem item)
        {
            // The leading underscore keeps these ids apart from the static item_/button_ ids, so
            // they can share one dictionary.
            var controlId = "_item_" + _currentId++;
            _idDictionary.Add(controlId, item);
            return controlId;
        }

        /// <summary>
        /// Adds comment to static menu
        /// </summary>
        /// <param name="item"></param>
        private string AddToStaticMenu(CommentItem item)
        {
            // Top-level separators get no id, so they never appear at the top level.
            if (item.IsSeparator)
            {
                return string.Empty;
            }

            // Submenus and buttons count from one shared counter, so with a submenu then a button
            // the ids are item_0 and button_1.
            var tag = item.IsSubmenu ? "item_" : "button_";
            var controlId = tag + _currentIdStatic++;
            _idDictionary.Add(controlId, item);
            return controlId;
        }
        #endregion

        #region properties
        /// <summary>
        /// Dictinary, contains control ids of the comment nodes
        /// </summary>
        private readonly Dictionary<string, CommentItem> _idDictionary = new Dictionary<string, CommentItem>();

        /// <summary>
        /// current id
        /// </summary>
        private int _currentId;

        /// <summary>
        /// current static id
        /// </summary>
        private int _currentIdStatic;


        /// <summary>
        /// root comment item
        /// </summary>
        private CommentItem _root;

        /// <summary>
        /// ribbon
        /// </summary>
        private IRibbonUI _ribbon;
        #endregion
    }
}
