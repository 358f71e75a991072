// Stands in for the Edanmo.TaskScheduler library over Windows' Task Scheduler (a host that can't be
// had here), as LansaRix's Scheduler form uses it: TaskCollection, Task, Trigger. It is a plain
// stand-in: each task is kept as a text file in one folder, so tasks made in the form are listed
// again when it reopens; nothing runs them. Only the members that LansaRix calls are here.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using System.Windows.Forms;

namespace Edanmo.TaskScheduler
{
    /// <summary>The scheduled tasks, one file each in the folder, listed by name.</summary>
    public class TaskCollection : IEnumerable<string>
    {
        internal static readonly string Folder = Path.Combine(
            Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "TaskScheduler");

        public TaskCollection()
        {
            Directory.CreateDirectory(Folder);
        }

        /// <summary>The saved task of this name; throws when there is none.</summary>
        public Task this[string name] => Task.Load(name);

        /// <summary>A new task of this name, kept once it is saved.</summary>
        public Task Add(string name, string creator)
        {
            return new Task(name) { Creator = creator };
        }

        public void Remove(string name)
        {
            File.Delete(Task.FileOf(name));
        }

        public IEnumerator<string> GetEnumerator()
        {
            return Directory.GetFiles(Folder, "*.job").Select(Path.GetFileNameWithoutExtension)
                .OrderBy(name => name, StringComparer.OrdinalIgnoreCase).GetEnumerator();
        }

        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    /// <summary>
    /// One task: the program it starts with its command line, the account it runs as and its
    /// triggers. The file is read whole and written on Save, so Dispose has nothing to release.
    /// </summary>
    public class Task : IDisposable
    {
        internal Task(string name)
        {
            Name = name;
        }

        public string Name { get; }

        public string ApplicationName { get; set; } = "";

        public string CommandLine { get; set; } = "";

        public string Comment { get; set; } = "";

        internal string Creator { get; set; } = "";

        private string account = "";

        public TriggerCollection Triggers { get; } = new TriggerCollection();

        /// <summary>Sets the account the task runs as. The password is not kept: nothing runs the task here.</summary>
        public void SetAccountInfo(string user, string password)
        {
            account = user;
        }

        public string GetAccountInfo()
        {
            return account;
        }

        public void Save()
        {
            var lines = new List<string>
            {
                "ApplicationName=" + ApplicationName,
                "CommandLine=" + CommandLine,
                "Comment=" + Comment,
                "Creator=" + Creator,
                "Account=" + account,
            };
            lines.AddRange(Triggers.Select(t => "Trigger=" + string.Join(";", t.TriggerType,
                t.BeginDay.ToString("o", CultureInfo.InvariantCulture), t.StartTime.ToString("o", CultureInfo.InvariantCulture), t.Flags)));
            File.WriteAllLines(FileOf(Name), lines);
        }

        /// <summary>Shows the task's settings in a plain message box.</summary>
        public void ShowProperties(IWin32Window owner = null)
        {
            var text = new StringBuilder();
            text.AppendLine("Run: " + ApplicationName + " " + CommandLine);
            text.AppendLine("Comment: " + Comment);
            text.AppendLine("Run as: " + account);
            foreach (Trigger t in Triggers)
            {
                text.AppendLine(t.TriggerType + " from " + t.BeginDay.ToShortDateString() + " at " + t.StartTime.ToShortTimeString());
            }
            MessageBox.Show(owner, text.ToString(), Name);
        }

        public void Dispose()
        {
        }

        internal static string FileOf(string name)
        {
            return Path.Combine(TaskCollection.Folder, name + ".job");
        }

        internal static Task Load(string name)
        {
            var task = new Task(name);
            foreach (string line in File.ReadAllLines(FileOf(name)))
            {
                string key = line.Substring(0, line.IndexOf('='));
                string value = line.Substring(key.Length + 1);
                switch (key)
                {
                    case "ApplicationName": task.ApplicationName = value; break;
                    case "CommandLine": task.CommandLine = value; break;
                    case "Comment": task.Comment = value; break;
                    case "Creator": task.Creator = value; break;
                    case "Account": task.account = value; break;
                    case "Trigger":
                        string[] parts = value.Split(';');
                        Trigger t = task.Triggers.Add();
                        t.TriggerType = (Trigger.Types)Enum.Parse(typeof(Trigger.Types), parts[0]);
                        t.BeginDay = DateTime.Parse(parts[1], CultureInfo.InvariantCulture, DateTimeStyles.RoundtripKind);
                        t.StartTime = DateTime.Parse(parts[2], CultureInfo.InvariantCulture, DateTimeStyles.RoundtripKind);
                        t.Flags = (Trigger.TriggerFlags)Enum.Parse(typeof(Trigger.TriggerFlags), parts[3]);
                        break;
                }
            }
            return task;
        }
    }

    public class TriggerCollection : Collection<Trigger>
    {
        /// <summary>Adds a new trigger and returns it.</summary>
        public Trigger Add()
        {
            var trigger = new Trigger();
            Add(trigger);
            return trigger;
        }
    }

    /// <summary>When a task runs.</summary>
    public class Trigger
    {
        public enum Types
        {
            EveryDay,
        }

        [Flags]
        public enum TriggerFlags
        {
            None = 0,
        }

        public Types TriggerType { get; set; }

        public DateTime BeginDay { get; set; }

        public DateTime StartTime { get; set; }

        public TriggerFlags Flags { get; set; }
    }
}
