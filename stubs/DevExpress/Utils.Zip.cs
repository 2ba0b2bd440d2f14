// Stand-in for DevExpress.Utils.Zip: writes and reads zip archives through System.IO.Compression.
using System;
using System.Collections.Generic;
using System.IO;
using System.IO.Compression;

namespace DevExpress.Utils.Zip
{
    /// <summary>A zip file being written: Add puts a file in under its own name.</summary>
    public class ZipArchive : IDisposable
    {
        readonly System.IO.Compression.ZipArchive archive;

        public ZipArchive(string fileName)
        {
            archive = new System.IO.Compression.ZipArchive(new FileStream(fileName, FileMode.Create), ZipArchiveMode.Create);
        }

        public void Add(string fileName)
        {
            var entry = archive.CreateEntry(Path.GetFileName(fileName), CompressionLevel.Optimal);
            entry.LastWriteTime = File.GetLastWriteTime(fileName);
            using (var to = entry.Open())
            using (var from = File.OpenRead(fileName))
                from.CopyTo(to);
        }

        /// <summary>The entries of a zip stream.</summary>
        public static ZipFileCollection Open(Stream stream)
        {
            var files = new ZipFileCollection();
            using (var a = new System.IO.Compression.ZipArchive(stream, ZipArchiveMode.Read, true))
                foreach (var e in a.Entries)
                {
                    var data = new MemoryStream();
                    using (var s = e.Open()) s.CopyTo(data);
                    files.Add(new ZipFile(e.FullName, data.ToArray()));
                }
            return files;
        }

        public void Dispose() { archive.Dispose(); }
    }

    /// <summary>An entry read from a zip archive.</summary>
    public class ZipFile
    {
        readonly byte[] data;
        internal ZipFile(string fileName, byte[] data) { FileName = fileName; this.data = data; }
        public string FileName { get; }
        public long UncompressedSize => data.LongLength;

        /// <summary>The entry's data as a stream to inflate.</summary>
        public DeflateStream FileDataStream
        {
            get
            {
                var packed = new MemoryStream();
                using (var d = new DeflateStream(packed, CompressionMode.Compress, true)) d.Write(data, 0, data.Length);
                packed.Position = 0;
                return new DeflateStream(packed, CompressionMode.Decompress);
            }
        }
    }

    public class ZipFileCollection : List<ZipFile> { }
}
