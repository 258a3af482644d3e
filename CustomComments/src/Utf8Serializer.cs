using System;
using System.IO;
using System.Text;
using System.Xml;
using System.Xml.Serialization;

namespace CustomComments
{
    /// <summary>
    /// utf-8 serializer
    /// </summary>
    public static class Utf8Serializer
    {
        #region private vars

        /// <summary>
        /// util class xml text reader that will ignore namespace
        /// </summary>
        private class NamespaceIgnorantXmlTextReader : XmlTextReader
        {
            private void Init()
            {
                // Whitespace-only text between elements is dropped; whitespace that belongs to
                // content is kept.
                WhitespaceHandling = WhitespaceHandling.Significant;
                Normalization = true;
                // With no resolver, external DTDs and entities are never fetched while reading.
                XmlResolver = null;
            }

            public NamespaceIgnorantXmlTextReader(TextReader textReader)
                : base(textReader)
            {
                Init();
            }

            public NamespaceIgnorantXmlTextReader(Stream stream)
                : base(stream)
            {
                Init();
            }

            public override string NamespaceURI
            {
                // Reporting an empty namespace for every node lets documents with any namespace,
                // or none, bind to types declared without one.
                get { return string.Empty; }
            }
        }

        /// <summary>
        /// Built with the default constructor, so the output carries no byte order mark.
        /// </summary>
        private static readonly Encoding Utf8 = new UTF8Encoding();

        #endregion

        #region Serialize

        /// <summary>
        /// сериализация контента в поток
        /// </summary>
        /// <typeparam name="TType"></typeparam>
        /// <param name="content"></param>
        /// <param name="stream"></param>
        public static void Serialize<TType>(TType content, Stream stream)
            where TType : class
        {
            // Uses the runtime type, so derived-class members are written and not only those of
            // TType.
            Serialize(content, content.GetType(), stream);
        }

        /// <summary>
        /// сериализация контента в поток
        /// </summary>
        /// <param name="content"></param>
        /// <param name="stream"></param>
        public static void Serialize(object content, Stream stream)
        {
            Serialize(content, content.GetType(), stream);
        }

        /// <summary>
        /// сериализация контента в поток
        /// </summary>
        /// <param name="content"></param>
        /// <param name="type"></param>
        /// <param name="stream"></param>
        public static void Serialize(object content, Type type, Stream stream)
        {
            // Null content writes nothing, leaving the stream untouched.
            if (content == null)
            {
                return;
            }

            var s = new XmlSerializer(type);
            // Disposing the writer here also closes the caller's stream.
            using (var w = new XmlTextWriter(stream, Utf8))
            {
                w.Formatting = Formatting.Indented;
                s.Serialize(w, content);
            }
        }

        #endregion

        #region Serialize to String

        /// <summary>
        /// сериализация контента в Utf-8 строку
        /// </summary>
        /// <typeparam name="TType"></typeparam>
        /// <param name="content"></param>
        /// <returns></returns>
        public static string Serialize<TType>(TType content)
            where TType : class
        {
            // Unlike the stream overload, this one uses the declared type TType, not the runtime
            // type.
            return Serialize(content, typeof(TType));
        }

        /// <summary>
        /// сериализация контента в Utf-8 строку
        /// </summary>
        /// <param name="content"></param>
        /// <returns></returns>
        public static string Serialize(object content)
        {
            return Serialize(content, content.GetType());
        }

        /// <summary>
        /// сериализация контента в Utf-8 строку
        /// </summary>
        /// <param name="content"></param>
        /// <param name="type"></param>
        /// <returns></returns>
        public static string Serialize(object content, Type type)
        {
            if (content == null)
            {
                // Null content yields an empty string, not an XML document.
                return string.Empty;
            }

            var s = new XmlSerializer(type);
            using (var ms = new MemoryStream())
            {
                using (var w = new XmlTextWriter(ms, Utf8)
                {
                    Formatting = Formatting.Indented
                })
                {
                    s.Serialize(w, content);
                    // Flushing before reading the buffer is needed, or buffered output would be
                    // missing from the string.
                    w.Flush();
                    // GetBuffer returns the whole internal array, so only the first Length bytes
                    // are decoded.
                    return Utf8.GetString(ms.GetBuffer(), 0, (int)ms.Length);
                }
            }
        }

        #endregion

        #region Deserialize

        /// <summary>
        /// десериализация контента из потока
        /// </summary>
        /// <typeparam name="TType"></typeparam>
        /// <param name="stream"></param>
        /// <returns></returns>
        public static TType Deserialize<TType>(Stream stream)
            where TType : class
        {
            var s = new XmlSerializer(typeof(TType));
            // A root that does not map to TType makes Deserialize throw; the cast gives null only
            // when the result is of another type.
            return s.Deserialize(stream) as TType;
        }

        /// <summary>
        /// десериализация контента из строки
        /// </summary>
        /// <typeparam name="TType"></typeparam>
        /// <param name="xml"></param>
        /// <returns></returns>
        public static TType Deserialize<TType>(string xml)
            where TType : class
        {
            using (var stringReader = new StringReader(xml))
            {
                var s = new XmlSerializer(typeof(TType));
                return s.Deserialize(stringReader) as TType;
            }
        }

        #endregion

        #region Deserialize Ignore NS

        /// <summary>
        /// десериализация контента из потока без учета namespace
        /// </summary>
        /// <typeparam name="TType"></typeparam>
        /// <param name="stream"></param>
        /// <returns></returns>
        public static TType DeserializeIgnoreNs<TType>(Stream stream)
            where TType : class
        {
            using (var textReader = new NamespaceIgnorantXmlTextReader(stream))
            {
                var s = new XmlSerializer(typeof(TType));
                return s.Deserialize(textReader) as TType;
            }
        }

        /// <summary>
        /// десериализация контента из строки без учета namespace
        /// </summary>
        /// <typeparam name="TType"></typeparam>
        /// <param name="xml"></param>
        /// <returns></returns>
        public static TType DeserializeIgnoreNs<TType>(string xml)
            where TType : class
        {
            using (var textReader = new NamespaceIgnorantXmlTextReader(new StringReader(xml)))
            {
                var s = new XmlSerializer(typeof(TType));
                return s.Deserialize(textReader) as TType;
            }
        }

        #endregion
    }
}
