// Stand-in for the drive, folder and file list boxes of the Visual Basic 6 compatibility library:
// they list this machine's real drives, folders and files.
namespace Microsoft.VisualBasic.Compatibility.VB6
{
    using System;
    using System.Collections.Generic;
    using System.IO;
    using System.Linq;
    using System.Windows.Forms;
    using Microsoft.VisualBasic.CompilerServices;

    internal static class PathText
    {
        /// <summary>A path as the program writes it (backslashes) in this machine's form, resolved
        /// as the file members resolve it.</summary>
        internal static string Local(string path)
        {
            return string.IsNullOrEmpty(path) ? Directory.GetCurrentDirectory() : Path.GetFullPath(RXMODEL.FileMembers.LocalPath(path));
        }
    }

    public class DriveListBox : ComboBox
    {
        public DriveListBox()
        {
            DropDownStyle = ComboBoxStyle.DropDownList;
            foreach (DriveInfo d in DriveInfo.GetDrives())
                Items.Add(d.Name);
        }

        /// <summary>The selected drive; setting a path selects the drive that holds it.</summary>
        public string Drive
        {
            get { return SelectedIndex >= 0 ? (string)Items[SelectedIndex] : ""; }
            set
            {
                string p = PathText.Local(value);
                string best = Items.Cast<string>().Where(d => p.StartsWith(d, StringComparison.OrdinalIgnoreCase))
                    .OrderByDescending(d => d.Length).FirstOrDefault();
                if (best == null)
                    throw new IOException("Device unavailable: " + value);
                SelectedItem = best;
            }
        }
    }

    /// <summary>
    /// Lists the current folder's parents (negative indices, -1 the current folder) and its
    /// subfolders (0 up). A double click opens the folder; Change follows every new Path.
    /// </summary>
    public class DirListBox : ListBox
    {
        private readonly List<string> paths = new List<string>();
        private int parents;
        private string path = "";

        public event EventHandler Change;

        public string Path
        {
            get { return path; }
            set
            {
                string p = PathText.Local(value);
                if (!Directory.Exists(p))
                    throw new DirectoryNotFoundException("Path not found: " + value);
                path = p;
                Fill();
                Change?.Invoke(this, EventArgs.Empty);
            }
        }

        public int DirListIndex
        {
            get { return SelectedIndex < 0 ? -1 : SelectedIndex - parents; }
        }

        public string DirList(int index)
        {
            return paths[index + parents];
        }

        private void Fill()
        {
            paths.Clear();
            for (DirectoryInfo d = new DirectoryInfo(path); d != null; d = d.Parent)
                paths.Insert(0, d.FullName);
            parents = paths.Count;
            paths.AddRange(Directory.GetDirectories(path).OrderBy(d => d, StringComparer.OrdinalIgnoreCase));
            Items.Clear();
            for (int i = 0; i < paths.Count; i++)
                Items.Add(new string(' ', Math.Min(i, parents) * 2) + (System.IO.Path.GetFileName(paths[i]) is string n && n.Length > 0 ? n : paths[i]));
            SelectedIndex = parents - 1;
        }

        protected override void OnDoubleClick(EventArgs e)
        {
            if (SelectedIndex >= 0)
                Path = paths[SelectedIndex];
            base.OnDoubleClick(e);
        }
    }

    /// <summary>The files of Path that match Pattern (patterns separated by ';'), sorted by name.</summary>
    public class FileListBox : ListBox
    {
        private string path = Directory.GetCurrentDirectory();
        private string pattern = "*.*";

        public string Path
        {
            get { return path; }
            set { path = PathText.Local(value); Fill(); }
        }

        public string Pattern
        {
            get { return pattern; }
            set { pattern = value; Fill(); }
        }

        private void Fill()
        {
            Items.Clear();
            if (!Directory.Exists(path))
                return;
            var names = new SortedSet<string>(StringComparer.OrdinalIgnoreCase);
            foreach (string p in pattern.Split(';').Select(x => x.Trim()).Where(x => x.Length > 0))
                foreach (string f in Directory.GetFiles(path))
                    if (LikeOperator.LikeString(System.IO.Path.GetFileName(f), p, CompareMethod.Text))
                        names.Add(System.IO.Path.GetFileName(f));
            foreach (string n in names)
                Items.Add(n);
        }
    }
}
