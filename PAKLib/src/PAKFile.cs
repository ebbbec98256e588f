/*
 * Reads and writes a flat archive of named byte blobs. The loading constructor checks the leading
 * magic value, jumps past the header to a file count, reads one table entry per file (long path,
 * name, data length, an ignored integer), then reads each file's bytes in table order. Save emits
 * the same layout.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.IO;

namespace PAKLib
{
    public class PAKFile
    {
        public static UInt32 Magic = 0x6b617001; // "pak"

        public class File
        {
            public string Name { get; set; }
            public string LongPath { get; set; }
            public byte[] Data { get; set; }

            public File() { Name = LongPath = String.Empty; }

            public File(string name, string longpath, byte[] data)
            {
                Name = name;
                LongPath = longpath;
                Data = data;
            }
        };

        public PAKFile() { Files = new List<File>(); }

        public List<File> Files { get; set; }

        public PAKFile(string filename) : this()
        {
            using (var f = System.IO.File.OpenRead(filename))
            {
                using (var reader = new BinaryReader(f, System.Text.Encoding.ASCII))
                {
                    if (reader.ReadUInt32() != Magic)
                        throw new Exception("Error: Unknown archive type");

                    // skip some zeroes and size
                    f.Seek(0x39, SeekOrigin.Begin);

                    // Each table entry holds at least four 4-byte integers, so the count is capped
                    // at remaining bytes / 16; with 160 bytes left, at most 10 entries pass.
                    var numFiles = ReadLength(reader, (f.Length - f.Position) / 16);
                    var longPaths = new string[numFiles];
                    var names = new string[numFiles];
                    var fileLengths = new int[numFiles];

                    for (var i = 0; i < numFiles; i++)
                    {
                        // The ASCII reader takes one byte per char, so the remaining byte count
                        // also bounds the string length. The long path precedes the name, matching
                        // Save.
                        longPaths[i] = new string(reader.ReadChars(ReadLength(reader, f.Length - f.Position)));
                        names[i] = new string(reader.ReadChars(ReadLength(reader, f.Length - f.Position)));
                        fileLengths[i] = ReadLength(reader, f.Length - f.Position);
                        // Save writes the data length into this slot too; loading ignores it.
                        reader.ReadInt32();
                    }

                    // Blobs start only after the whole table, so they are read in a second pass in
                    // the same order.
                    for (var i = 0; i < numFiles; i++)
                        Files.Add(new File(names[i], longPaths[i], reader.ReadBytes(fileLengths[i])));
                }
            }
        }

        /// <summary>
        /// Rejects negative or oversized lengths so a corrupt header fails before allocating arrays
        /// or reading past the end.
        /// </summary>
        private static int ReadLength(BinaryReader reader, long maxLength)
        {
            var length = reader.ReadInt32();
            if (length < 0 || length > maxLength)
                throw new Exception("Error: Invalid archive");
            return length;
        }

        public void Save(string filename)
        {
            using (var f = System.IO.File.Create(filename))
            {
                using (var writer = new BinaryWriter(f, new ASCIIEncoding()))
                {
                    // header
                    writer.Write(Magic);
                    // Offsets: 4 magic + 33 zeros + 4 count + 8 total lengths + 8 zeros = 57
                    // (0x39), where the loader reads the second count.
                    writer.Write(new byte[33]);

                    writer.Write(Files.Count);

                    var totalLength = BitConverter.GetBytes(Files.Sum(a => a.Data.Length));
                    writer.Write(totalLength);
                    writer.Write(totalLength);
                    writer.Write(new byte[8]); // 0's

                    writer.Write(Files.Count);

                    foreach (var v in Files)
                    {
                        // ASCII writes one byte per char, so each prefix equals the bytes that
                        // follow it.
                        writer.Write(v.LongPath.Length);
                        writer.Write(v.LongPath.ToCharArray());
                        writer.Write(v.Name.Length);
                        writer.Write(v.Name.ToCharArray());
                        writer.Write(v.Data.Length);
                        writer.Write(v.Data.Length);
                    }

                    foreach (var v in Files)
                        writer.Write(v.Data);
                }
            }
        }
    }
}
