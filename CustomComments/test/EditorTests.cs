/*
 * Drives EditorForm end to end through Comments.EditComments, then checks the saved library and
 * what a fresh Comments reads from it. EditComments blocks while the dialog is open, so the helper
 * starts a WinForms timer first. Its Tick runs on the UI thread inside the dialog's message loop,
 * finds the form, and gives the test a button finder plus the label and comment boxes.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Microsoft.Office.Core;
using Xunit;

namespace CustomComments.Tests
{
    public class EditorTests
    {
        private class Ribbon : IRibbonUI
        {
            /// <summary>
            /// Records each id passed to InvalidateControl, in call order, for the first test to
            /// check.
            /// </summary>
            public readonly List<string> Invalidated = new List<string>();
            public void Invalidate() { }
            public void InvalidateControl(string ControlID) { Invalidated.Add(ControlID); }
        }

        private class RibbonControl : IRibbonControl
        {
            public RibbonControl(string id) { Id = id; }
            public string Id { get; private set; }
            public object Context { get { return null; } }
            public string Tag { get { return null; } }
        }

        // The library file, where Comments reads it.
        private static readonly string LibraryFile = (string)typeof(Comments).GetField("CommentsConfigPath", BindingFlags.NonPublic | BindingFlags.Static).GetValue(null);

        private static IEnumerable<Control> All(Control parent)
        {
            // Flattens the control tree depth-first, with each parent before its children.
            return parent.Controls.Cast<Control>().SelectMany(c => new[] { c }.Concat(All(c)));
        }

        /// <summary>Opens the editor through EditComments and works it, once it is shown, through its own controls.</summary>
        private static Ribbon EditComments(Action<Func<string, Button>, TextBox, TextBox> work)
        {
            var comments = new Comments();
            var ribbon = new Ribbon();
            comments.OnRibbonLoaded(ribbon);
            var timer = new Timer { Interval = 50 };
            timer.Tick += (sender, e) =>
            {
                var form = Application.OpenForms.OfType<EditorForm>().FirstOrDefault();
                // The form may not be open yet on the first ticks, so this waits for a later one.
                if (form == null) return;
                // The timer is stopped before the work so that the actions run only once.
                timer.Stop();
                var controls = All(form).ToList();
                var textBoxes = controls.OfType<TextBox>().ToList();
                // Single throws unless there is exactly one match. The single-line box is the
                // label and the multiline one is the comment text.
                work(text => controls.OfType<Button>().Single(b => b.Text == text), textBoxes.Single(t => !t.Multiline), textBoxes.Single(t => t.Multiline));
            };
            timer.Start();
            comments.EditComments(new RibbonControl("EditComments"));
            // Save or Cancel must have closed the dialog by the time the call returns.
            Assert.Empty(Application.OpenForms.OfType<EditorForm>());
            return ribbon;
        }

        [Fact]
        public void SaveWritesTheEditedLibraryWhichIsReloaded()
        {
            Directory.CreateDirectory(Path.GetDirectoryName(LibraryFile));
            // With no file present, the library holds only what this test adds, which the Single
            // checks below rely on.
            File.Delete(LibraryFile);

            var ribbon = EditComments((button, label, text) =>
            {
                button("Add").PerformClick();
                label.Text = "Top";
                text.Text = "Top text";
                // Add left the new item selected, so the sub-item goes under Top.
                button("Add sub-item").PerformClick();
                label.Text = "Sub";
                text.Text = "Sub text";
                button("Save").PerformClick();
            });

            var top = ConfigHelper.LoadOrNew<CommentItem>(LibraryFile).CommentItems.Single();
            Assert.Equal("Top text", top.CommentText);
            Assert.Equal("Sub text", top.CommentItems.Single().CommentText);
            var comments = new Comments();
            Assert.Equal("Top", comments.RootMenuGetLabel(new RibbonControl("item_0")));
            Assert.Equal("Sub", comments.RootMenuGetLabel(new RibbonControl("_item_0")));
            // Expects 40 ids in order: item_0, button_0, item_1, button_1, and so on up to
            // button_19.
            Assert.Equal(Enumerable.Range(0, 20).SelectMany(i => new[] { "item_" + i, "button_" + i }), ribbon.Invalidated);
        }

        [Fact]
        public void CancelLeavesTheFileAsItWas()
        {
            Directory.CreateDirectory(Path.GetDirectoryName(LibraryFile));
            File.WriteAllText(LibraryFile, Utf8Serializer.Serialize(new CommentItem { CommentItems = { new CommentItem("Kept", "Kept text") } }));
            var before = File.ReadAllText(LibraryFile);

            EditComments((button, label, text) =>
            {
                button("Add").PerformClick();
                label.Text = "Dropped";
                button("Cancel").PerformClick();
            });

            Assert.Equal(before, File.ReadAllText(LibraryFile));
            // Expects the item without children as button_0, whereas the first test found the item
            // with a child as item_0.
            Assert.Equal("Kept", new Comments().RootMenuGetLabel(new RibbonControl("button_0")));
        }
    }
}
