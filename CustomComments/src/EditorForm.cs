/*
 * Edits a tree of CommentItem objects in place and writes it to a file. The TreeView mirrors that
 * tree: each node's Tag holds its item, and every add or delete changes the item list and the node
 * collection at the same index, so the two stay aligned. Selecting a node loads its label and text
 * into two text boxes, whose TextChanged handlers write straight back into the selected item. Save
 * serializes the root and sets DialogResult to OK. Cancel writes nothing, but it does not undo
 * changes already made to the items.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Windows.Forms;

namespace CustomComments
{
    /// <summary>
    /// Editor of the comment library
    /// </summary>
    public class EditorForm : Form
    {
        /// <summary>
        /// Edits the live tree under root and saves it to path
        /// </summary>
        /// <param name="root">root item, not shown</param>
        /// <param name="path">library file</param>
        public EditorForm(CommentItem root, string path)
        {
            _root = root;
            _path = path;

            Text = "Edit comments";
            Width = 700;
            Height = 450;

            _tree.Dock = DockStyle.Left;
            _tree.Width = 250;
            // Keeps the selected node highlighted while the focus is in a text box.
            _tree.HideSelection = false;
            _tree.AfterSelect += (sender, e) => ShowSelected();
            // Only the root's children become top-level nodes and the root itself gets no node,
            // which Siblings relies on.
            AddNodes(_tree.Nodes, _root);

            _commentTextBox.Multiline = true;
            _commentTextBox.ScrollBars = ScrollBars.Vertical;
            _commentTextBox.Dock = DockStyle.Fill;
            // This writes on each change. When ShowSelected sets the box, it fires too and writes
            // the item's own value back.
            _commentTextBox.TextChanged += (sender, e) => { if (SelectedItem != null) SelectedItem.CommentText = _commentTextBox.Text; };

            _labelBox.Dock = DockStyle.Top;
            _labelBox.TextChanged += (sender, e) =>
            {
                // A label "-" makes the item a separator.
                if (SelectedItem != null)
                {
                    SelectedItem.Label = _labelBox.Text;
                    _tree.SelectedNode.Text = _labelBox.Text;
                }
            };

            // Docked controls are laid out from the last added to the first, so the captions sit
            // above their boxes with the label fields on top, and the Fill box, added first, takes
            // what is left.
            var editPanel = new Panel { Dock = DockStyle.Fill };
            editPanel.Controls.Add(_commentTextBox);
            editPanel.Controls.Add(new Label { Text = "Comment text", Dock = DockStyle.Top, AutoSize = true });
            editPanel.Controls.Add(_labelBox);
            editPanel.Controls.Add(new Label { Text = "Label (\"-\" makes a separator)", Dock = DockStyle.Top, AutoSize = true });

            var buttons = new FlowLayoutPanel { Dock = DockStyle.Bottom, AutoSize = true };
            buttons.Controls.Add(CreateButton("Add", (sender, e) => AddItem()));
            buttons.Controls.Add(CreateButton("Add sub-item", (sender, e) => AddSubItem()));
            buttons.Controls.Add(CreateButton("Delete", (sender, e) => DeleteItem()));
            buttons.Controls.Add(CreateButton("Save", (sender, e) => Save()));
            buttons.Controls.Add(CreateButton("Cancel", (sender, e) => DialogResult = DialogResult.Cancel));

            // By the same rule, the button strip, added last, spans the whole bottom edge, the
            // tree takes the left side, and the panel fills the rest.
            Controls.Add(editPanel);
            Controls.Add(_tree);
            Controls.Add(buttons);
            // Nothing is selected yet, so this disables and clears both boxes.
            ShowSelected();
        }

        #region -- Private methods --

        private static Button CreateButton(string text, EventHandler click)
        {
            var button = new Button { Text = text, AutoSize = true };
            button.Click += click;
            return button;
        }

        private static TreeNode CreateNode(CommentItem item)
        {
            // SelectedItem and Siblings find a node's item through its Tag. Children are built
            // recursively.
            var node = new TreeNode(item.Label) { Tag = item };
            AddNodes(node.Nodes, item);
            return node;
        }

        private static void AddNodes(TreeNodeCollection nodes, CommentItem parent)
        {
            foreach (var child in parent.CommentItems)
            {
                nodes.Add(CreateNode(child));
            }
        }

        private CommentItem SelectedItem
        {
            get { return _tree.SelectedNode == null ? null : (CommentItem)_tree.SelectedNode.Tag; }
        }

        /// <summary>
        /// The list that holds the node's item
        /// </summary>
        private List<CommentItem> Siblings(TreeNode node)
        {
            // A top-level node has no parent node, so its item lives in the root's list.
            return node.Parent == null ? _root.CommentItems : ((CommentItem)node.Parent.Tag).CommentItems;
        }

        private void ShowSelected()
        {
            var item = SelectedItem;
            _labelBox.Enabled = _commentTextBox.Enabled = item != null;
            _labelBox.Text = item == null ? string.Empty : item.Label;
            _commentTextBox.Text = item == null ? string.Empty : item.CommentText;
        }

        /// <summary>
        /// Adds an item after the selected one, or at the end of the top level when none is selected
        /// </summary>
        private void AddItem()
        {
            var item = new CommentItem(NewItemLabel, string.Empty);
            var node = CreateNode(item);
            var selected = _tree.SelectedNode;
            if (selected == null)
            {
                _root.CommentItems.Add(item);
                _tree.Nodes.Add(node);
            }
            else
            {
                // Both inserts use the same index: with the selected node at 2, the item and the
                // node both go to 3.
                Siblings(selected).Insert(selected.Index + 1, item);
                (selected.Parent == null ? _tree.Nodes : selected.Parent.Nodes).Insert(selected.Index + 1, node);
            }
            // Selecting raises AfterSelect, so the boxes load the new item and typing edits it at
            // once.
            _tree.SelectedNode = node;
        }

        /// <summary>
        /// Adds a child to the selected item, which makes it a submenu
        /// </summary>
        private void AddSubItem()
        {
            var selected = _tree.SelectedNode;
            if (selected == null)
            {
                // With nothing selected there is no parent for a sub-item, so nothing happens.
                return;
            }
            var item = new CommentItem(NewItemLabel, string.Empty);
            var node = CreateNode(item);
            SelectedItem.CommentItems.Add(item);
            selected.Nodes.Add(node);
            _tree.SelectedNode = node;
        }

        /// <summary>
        /// Deletes the selected item with its children
        /// </summary>
        private void DeleteItem()
        {
            var selected = _tree.SelectedNode;
            if (selected == null)
            {
                return;
            }
            // The item has to be removed first: after selected.Remove() the node has no parent,
            // and Siblings would then search the root's list.
            Siblings(selected).Remove(SelectedItem);
            selected.Remove();
            // Refreshes the boxes for whatever node the tree now selects, or clears them if none
            // is selected.
            ShowSelected();
        }

        private void Save()
        {
            // File.Create replaces an existing file, and the folder must already exist.
            using (var stream = File.Create(_path))
            {
                Utf8Serializer.Serialize(_root, stream);
            }
            // Setting DialogResult closes the dialog when it was shown modally, as Cancel's
            // handler also relies on.
            DialogResult = DialogResult.OK;
        }

        #endregion

        #region properties

        private const string NewItemLabel = "New comment";

        private readonly CommentItem _root;

        private readonly string _path;

        private readonly TreeView _tree = new TreeView();

        private readonly TextBox _labelBox = new TextBox();

        private readonly TextBox _commentTextBox = new TextBox();

        #endregion
    }
}
