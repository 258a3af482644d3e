// Stand-in for Microsoft.Office.Interop.Word: Word's document, selection and comments, done for real
// on plain text. The paper and the body of each comment are stories; a range is a span of one story.
using System.Collections;
using System.Collections.Generic;
using System.Text;

namespace Microsoft.Office.Interop.Word
{
    internal class Story
    {
        internal readonly StringBuilder Text;
        // Ranges that stay on their words while text before or inside them changes: comment anchors.
        internal readonly List<Range> Anchors = new List<Range>();

        internal Story(string text)
        {
            Text = new StringBuilder(text);
        }

        internal Range Content
        {
            get { return new Range(this, 0, Text.Length); }
        }

        internal void Replace(int start, int end, string text)
        {
            Text.Remove(start, end - start).Insert(start, text);
            foreach (var anchor in Anchors)
            {
                anchor.Start = Shift(anchor.Start, start, end, text.Length);
                anchor.End = Shift(anchor.End, start, end, text.Length);
            }
        }

        private static int Shift(int position, int start, int end, int length)
        {
            if (position <= start) return position;
            if (position >= end) return position + length - (end - start);
            return start;
        }
    }

    public class Range
    {
        internal readonly Story Story;

        internal Range(Story story, int start, int end)
        {
            Story = story;
            Start = start;
            End = end;
        }

        public int Start { get; internal set; }

        public int End { get; internal set; }

        public string Text
        {
            get { return Story.Text.ToString(Start, End - Start); }
        }
    }

    public class Comment
    {
        private readonly Story _body = new Story(string.Empty);

        internal Comment(Range scope)
        {
            Scope = scope;
        }

        /// <summary>The words of the paper the comment is anchored to.</summary>
        public Range Scope { get; private set; }

        /// <summary>The comment's own text.</summary>
        public Range Range
        {
            get { return _body.Content; }
        }
    }

    public class Comments : IEnumerable<Comment>
    {
        private readonly List<Comment> _comments = new List<Comment>();
        private readonly Application _application;

        internal Comments(Application application)
        {
            _application = application;
        }

        public int Count
        {
            get { return _comments.Count; }
        }

        /// <summary>Anchors a new, empty comment on the range's words and moves the selection into it.</summary>
        public Comment Add(Range Range)
        {
            var scope = new Range(Range.Story, Range.Start, Range.End);
            Range.Story.Anchors.Add(scope);
            var comment = new Comment(scope);
            _comments.Add(comment);
            _application.Selection.Select(comment.Range);
            return comment;
        }

        public IEnumerator<Comment> GetEnumerator()
        {
            return _comments.GetEnumerator();
        }

        IEnumerator IEnumerable.GetEnumerator()
        {
            return GetEnumerator();
        }
    }

    public class Selection
    {
        private readonly Application _application;
        private Story _story;
        private int _start;
        private int _end;

        internal Selection(Application application, Story story)
        {
            _application = application;
            _story = story;
        }

        public Range Range
        {
            get { return new Range(_story, _start, _end); }
        }

        public Comments Comments
        {
            get { return _application.ActiveDocument.Comments; }
        }

        /// <summary>Selects a span of the story the selection is in.</summary>
        public void SetRange(int Start, int End)
        {
            _start = Start;
            _end = End;
        }

        /// <summary>Replaces the selected text and leaves the caret after what it typed.</summary>
        public void TypeText(string Text)
        {
            _story.Replace(_start, _end, Text);
            _start = _end = _start + Text.Length;
        }

        internal void Select(Range range)
        {
            _story = range.Story;
            SetRange(range.Start, range.End);
        }
    }

    public class Document
    {
        private readonly Story _paper;

        internal Document(Application application, Story paper)
        {
            _paper = paper;
            Comments = new Comments(application);
        }

        /// <summary>The paper's text.</summary>
        public Range Content
        {
            get { return _paper.Content; }
        }

        public Comments Comments { get; private set; }
    }

    public class Application
    {
        /// <summary>Opens a document holding the text, with the caret at its start.</summary>
        public Application(string text)
        {
            var paper = new Story(text);
            ActiveDocument = new Document(this, paper);
            Selection = new Selection(this, paper);
        }

        public Document ActiveDocument { get; private set; }

        public Selection Selection { get; private set; }
    }
}
