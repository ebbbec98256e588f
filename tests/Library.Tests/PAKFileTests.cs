/*
 * Round-trips a two-entry PAKFile through a temp file, then checks that an unknown or truncated
 * archive throws a plain Exception with a specific message.
 */
using System;
using System.IO;
using PAKLib;
using Xunit;

namespace Library.Tests
{
    public class PAKFileTests
    {
        /// <summary>
        /// The two entries differ in name, path depth and data length, so a swapped or misread
        /// field fails the read-back.
        /// </summary>
        private static string SaveTwoFiles()
        {
            var pak = new PAKFile();
            pak.Files.Add(new PAKFile.File("a.bin", "dir\\a.bin", new byte[] { 1, 2, 3 }));
            pak.Files.Add(new PAKFile.File("b.txt", "dir\\sub\\b.txt", new byte[] { 4, 5 }));
            var path = Path.GetTempFileName();
            pak.Save(path);
            return path;
        }

        [Fact]
        public void SavedArchiveReadsBack()
        {
            var read = new PAKFile(SaveTwoFiles());
            Assert.Equal(2, read.Files.Count);
            Assert.Equal(new[] { "a.bin", "b.txt" }, read.Files.ConvertAll(f => f.Name));
            Assert.Equal(new[] { "dir\\a.bin", "dir\\sub\\b.txt" }, read.Files.ConvertAll(f => f.LongPath));
            Assert.Equal(new byte[] { 1, 2, 3 }, read.Files[0].Data);
            Assert.Equal(new byte[] { 4, 5 }, read.Files[1].Data);
        }

        [Fact]
        public void OtherMagicThrows()
        {
            var path = Path.GetTempFileName();
            // A zeroed file fails the archive type check, giving the unknown-type message.
            File.WriteAllBytes(path, new byte[64]);
            Assert.Equal("Error: Unknown archive type", Assert.Throws<Exception>(() => new PAKFile(path)).Message);
        }

        [Fact]
        public void CutOffArchiveThrows()
        {
            var path = SaveTwoFiles();
            // Cutting off the end of a valid archive must give the invalid-archive message, so the
            // type check still passes at this length.
            using (var f = File.OpenWrite(path))
                f.SetLength(0x39 + 4 + 20);
            Assert.Equal("Error: Invalid archive", Assert.Throws<Exception>(() => new PAKFile(path)).Message);
        }
    }
}
