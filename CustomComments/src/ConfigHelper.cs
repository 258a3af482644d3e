using System.IO;

namespace CustomComments
{
    /// <summary>
    /// Loads settings files
    /// </summary>
    public static class ConfigHelper
    {
        /// <summary>
        /// Reads the file through Utf8Serializer when it exists, else returns a new instance
        /// </summary>
        /// <typeparam name="TType"></typeparam>
        /// <param name="path"></param>
        /// <returns></returns>
        public static TType LoadOrNew<TType>(string path)
            where TType : class, new()
        {
            if (!File.Exists(path))
            {
                return new TType();
            }

            using (var stream = File.OpenRead(path))
            {
                return Utf8Serializer.Deserialize<TType>(stream);
            }
        }
    }
}
