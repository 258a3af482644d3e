/*
 * Checks the library model without any UI. It covers serializer round trips, reading a document in
 * a foreign namespace, CommentItem's separator, submenu and empty flags with GetComments
 * filtering, and LoadOrNew on a missing file.
 */
using System;
using System.IO;
using System.Linq;
using Xunit;

namespace CustomComments.Tests
{
    public class LibraryTests
    {
        private static CommentItem Library()
        {
            var root = new CommentItem();
            var menu = new CommentItem("Menu", null);
            menu.CommentItems.Add(new CommentItem("Child", "Child text"));
            root.CommentItems.Add(menu);
            root.CommentItems.Add(new CommentItem("Comment", "Comment text"));
            return root;
        }

        private static void AssertLibrary(CommentItem root)
        {
            Assert.Equal(new[] { "Menu", "Comment" }, root.CommentItems.Select(c => c.Label));
            Assert.Equal("Comment text", root.CommentItems[1].CommentText);
            Assert.Equal("Child text", root.CommentItems[0].CommentItems.Single().CommentText);
        }

        [Fact]
        public void SerializerRoundTripsThroughStringAndStream()
        {
            AssertLibrary(Utf8Serializer.Deserialize<CommentItem>(Utf8Serializer.Serialize(Library())));

            var stream = new MemoryStream();
            Utf8Serializer.Serialize(Library(), stream);
            // ToArray copies the written bytes into a new stream positioned at 0, so reading does
            // not start at the end of what was written.
            AssertLibrary(Utf8Serializer.Deserialize<CommentItem>(new MemoryStream(stream.ToArray())));
        }

        [Fact]
        public void DeserializeIgnoreNsReadsADocumentWithANamespace()
        {
            const string xml = "<CommentItem xmlns=\"urn:other\"><Label>Menu</Label><CommentItems><CommentItem><Label>Child</Label></CommentItem></CommentItems></CommentItem>";

            // The test expects plain Deserialize to throw on the foreign namespace, while
            // DeserializeIgnoreNs reads it.
            Assert.Throws<InvalidOperationException>(() => Utf8Serializer.Deserialize<CommentItem>(xml));
            var item = Utf8Serializer.DeserializeIgnoreNs<CommentItem>(xml);
            Assert.Equal("Menu", item.Label);
            Assert.Equal("Child", item.CommentItems.Single().Label);
        }

        [Fact]
        public void CommentItemTellsSeparatorSubmenuAndEmpty()
        {
            var separator = new CommentItem("-", "text");
            separator.CommentItems.Add(new CommentItem("Child", null));
            var root = Library();
            root.CommentItems.Add(separator);

            Assert.True(separator.IsSeparator);
            // A separator that has children is still not a submenu.
            Assert.False(separator.IsSubmenu);
            Assert.True(root.CommentItems[0].IsSubmenu);
            Assert.False(root.CommentItems[1].IsSubmenu);
            // An item with an empty label and null text is expected to be empty, and text alone
            // makes it not empty.
            Assert.True(new CommentItem("", null).IsEmpty);
            Assert.False(new CommentItem("", "text").IsEmpty);
            // GetComments(true) is expected to give only submenus, and GetComments(false) the
            // rest, separator included, in list order.
            Assert.Equal(new[] { "Menu" }, root.GetComments(true).Select(c => c.Label));
            Assert.Equal(new[] { "Comment", "-" }, root.GetComments(false).Select(c => c.Label));
        }

        [Fact]
        public void ConfigHelperGivesANewInstanceForAMissingFile()
        {
            // A fresh GUID file name in the temp folder gives a path that does not exist.
            var item = ConfigHelper.LoadOrNew<CommentItem>(Path.Combine(Path.GetTempPath(), Guid.NewGuid() + ".xml"));

            Assert.NotNull(item);
            Assert.Empty(item.CommentItems);
        }
    }
}
