// Stand-in for the Microsoft.VisualBasic file members that fail here on the program's Windows
// paths (CHRNOBYL\FILES\IC_DATA\...): Dir, FileLen, FileOpen and Kill. Microsoft.VisualBasic keeps
// open file numbers per calling assembly, so the members that use a number FileOpen gave
// (FreeFile, FileGet, FilePut, EOF, FileClose) hand on from here as well. It sits in the program's
// own namespace, so the program's unqualified calls reach it; it resolves the path on this
// machine and hands on to Microsoft.VisualBasic. A path is resolved component by component,
// backslashes as separators and each name matched without regard to letter case; one that starts
// with a backslash starts at the working folder, where the program's folders lie.
namespace RXMODEL
{
    using System.IO;
    using System.Linq;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;

    [StandardModule]
    public static class FileMembers
    {
        public static string LocalPath(string path)
        {
            string p = path ?? "";
            string dir = p.StartsWith("/") ? "/" : ".";
            foreach (string part in p.Split('\\', '/').Where(x => x.Length > 0))
            {
                string found = Directory.Exists(dir)
                    ? Directory.EnumerateFileSystemEntries(dir).Select(Path.GetFileName)
                        .FirstOrDefault(n => string.Equals(n, part, System.StringComparison.OrdinalIgnoreCase))
                    : null;
                dir = Path.Combine(dir, found ?? part);
            }
            return dir;
        }

        /// <summary>The bare name of the first match, or "" when there is none.</summary>
        public static string Dir(string PathName, FileAttribute Attributes = FileAttribute.Normal)
        {
            string name = FileSystem.Dir(LocalPath(PathName), Attributes);
            return string.IsNullOrEmpty(name) ? "" : Path.GetFileName(name);
        }

        public static long FileLen(string PathName)
        {
            return FileSystem.FileLen(LocalPath(PathName));
        }

        public static void FileOpen(int FileNumber, string FileName, OpenMode Mode, OpenAccess Access = OpenAccess.Default, OpenShare Share = OpenShare.Default, int RecordLength = -1)
        {
            FileSystem.FileOpen(FileNumber, LocalPath(FileName), Mode, Access, Share, RecordLength);
        }

        public static int FreeFile()
        {
            return FileSystem.FreeFile();
        }

        public static void FileGet(int FileNumber, ref float Value, long RecordNumber = -1)
        {
            FileSystem.FileGet(FileNumber, ref Value, RecordNumber);
        }

        public static void FilePut(int FileNumber, float Value, long RecordNumber = -1)
        {
            FileSystem.FilePut(FileNumber, Value, RecordNumber);
        }

        public static bool EOF(int FileNumber)
        {
            return FileSystem.EOF(FileNumber);
        }

        public static void FileClose(params int[] FileNumbers)
        {
            FileSystem.FileClose(FileNumbers);
        }

        public static void Kill(string PathName)
        {
            FileSystem.Kill(LocalPath(PathName));
        }
    }
}
