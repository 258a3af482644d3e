using System.Collections.Generic;
using System.Xml.Serialization;

namespace CustomComments
{
    /// <summary>
    /// Class, containing all commentItems, the root item is static menu rootItem
    /// </summary>
    public class CommentItem
    {
        /// <summary/>
        public CommentItem()
        {
            // Children always start as an empty list, so IsSubmenu and loops never see null before
            // deserialization fills them.
            CommentItems = new List<CommentItem>();
        }

        /// <summary>
        /// Constructor with label and comment
        /// </summary>
        /// <param name="label"></param>
        /// <param name="commentText"></param>
        public CommentItem(string label, string commentText)
            : this()
        {
            Label = label;
            CommentText = commentText;
        }

        /// <summary>
        /// Label
        /// </summary>
        public string Label { get; set; }

        /// <summary>
        /// Comment Text
        /// </summary>
        public string CommentText { get; set; }

        /// <summary>
        /// Child nodes
        /// </summary>
        public List<CommentItem> CommentItems { get; set; }

        /// <summary>
        /// Separator test
        /// </summary>
        [XmlIgnore]
        public bool IsSeparator
        {
            // A label of exactly "-" marks a separator whatever its text or children.
            get { return Label == "-"; }
        }

        /// <summary>
        /// submenu test
        /// </summary>
        [XmlIgnore]
        public bool IsSubmenu
        {
            // A separator is never a submenu even if it has children.
            get { return !IsSeparator && CommentItems.Count != 0; }
        }

        /// <summary>
        /// empty test
        /// </summary>
        public bool IsEmpty
        {
            // IsEmpty is a read-only property, so the serializer skips it; no XmlIgnore is needed.
            get { return string.IsNullOrEmpty(Label) && string.IsNullOrEmpty(CommentText); }
        }

        /// <summary>
        /// Retrives array of child comments
        /// </summary>
        /// <param name="submenu">flag if the first element in array should be submenu</param>
        /// <returns></returns>
        public List<CommentItem> GetComments(bool submenu)
        {
            var result = new List<CommentItem>();
            foreach (var child in CommentItems)
            {
                // Returns only submenus when the flag is true and only non-submenus (separators
                // and comments) when false, keeping their order.
                if (child.IsSubmenu == submenu)
                {
                    result.Add(child);
                }
            }

            return result;
        }
    }
}
