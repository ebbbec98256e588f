/*
 * Command-line tool that packs the named files into a PAK archive or unpacks an archive into a
 * folder, with PAKFile doing all archive reading and writing.
 */
using System;
using System.IO;
using PAKLib;

namespace PAK
{
    /// <summary>
    /// pack &lt;archive.pak&gt; &lt;file&gt;... and unpack &lt;archive.pak&gt; &lt;folder&gt;
    /// </summary>
    public class Program
    {
        public static int Main(string[] args)
        {
            try
            {
                if (args[0] == "pack")
                {
                    var pak = new PAKFile();
                    // Input files start at index 2, after the verb and the archive path.
                    for (var i = 2; i < args.Length; i++)
                        pak.Files.Add(new PAKFile.File(Path.GetFileName(args[i]), args[i], File.ReadAllBytes(args[i])));
                    pak.Save(args[1]);
                }
                else if (args[0] == "unpack")
                {
                    var pak = new PAKFile(args[1]);
                    Directory.CreateDirectory(args[2]);
                    foreach (var v in pak.Files)
                    {
                        Console.WriteLine("{0}\t{1}\t{2}", v.Name, v.LongPath, v.Data.Length);
                        // Entries are written flat into the folder under Name, so LongPath is only
                        // printed.
                        File.WriteAllBytes(Path.Combine(args[2], v.Name), v.Data);
                    }
                }
                return 0;
            }
            catch (Exception e)
            {
                // Any failure, including too few arguments, prints just the message and exits with
                // 1.
                Console.Error.WriteLine(e.Message);
                return 1;
            }
        }
    }
}
