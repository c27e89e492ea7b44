using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Reflection;
using Microsoft.Win32;
using Xunit;

namespace SearchAndDeleteReg.Tests
{
    /// <summary>
    /// Runs SearchAndDeleteReg.exe against Mono's file registry under a throwaway HOME, with keys
    /// seeded there first through the same store.
    /// </summary>
    public class SearchAndDeleteRegTests : IDisposable
    {
        static readonly Assembly Program = Assembly.Load("SearchAndDeleteReg");
        readonly string home = Path.Combine(Path.GetTempPath(), "sdr-" + Guid.NewGuid().ToString("N"));

        public SearchAndDeleteRegTests()
        {
            Directory.CreateDirectory(home);
        }

        public void Dispose()
        {
            Directory.Delete(home, true);
        }

        /// <summary>
        /// The version names the class accepts, in the order its lists give them, read from its
        /// own string literals: each one that yields a non-empty list of CAD versions.
        /// </summary>
        static List<string> KnownVersions()
        {
            var type = Program.GetType("SearchAndDeleteReg.CWDeleteRegistry");
            var method = type.GetMethod("GetSupportedSolidWorksVersions");
            byte[] il = method.GetMethodBody().GetILAsByteArray();
            var found = new List<string>();
            for (int i = 0; i + 4 < il.Length; i++)
            {
                if (il[i] != 0x72) continue;
                int token = BitConverter.ToInt32(il, i + 1);
                if ((token >> 24) != 0x70) continue;
                string s = method.Module.ResolveString(token);
                if (!found.Contains(s) && Supported(s).Count > 0) found.Add(s);
            }
            return found;
        }

        static List<string> Supported(string version)
        {
            var type = Program.GetType("SearchAndDeleteReg.CWDeleteRegistry");
            object reg = Activator.CreateInstance(type, version, false);
            var args = new object[] { new List<string>() };
            type.GetMethod("GetSupportedSolidWorksVersions").Invoke(reg, args);
            return (List<string>)args[0];
        }

        static string Related(string version)
        {
            var type = Program.GetType("SearchAndDeleteReg.CWDeleteRegistry");
            object reg = Activator.CreateInstance(type, version, false);
            var titles = (List<string>)type.GetField("m_sRelatedTitles", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(reg);
            return titles.FirstOrDefault();
        }

        string Run(params string[] args)
        {
            return Start("mono", "\"" + Program.Location + "\" " + string.Join(" ", args.Select(a => "\"" + a + "\"")));
        }

        /// <summary>Runs a command under the throwaway HOME and returns what it prints.</summary>
        string Start(string file, string arguments)
        {
            var psi = new ProcessStartInfo(file, arguments)
            {
                UseShellExecute = false,
                RedirectStandardOutput = true,
            };
            psi.EnvironmentVariables["HOME"] = home;
            using (var p = Process.Start(psi))
            {
                string output = p.StandardOutput.ReadToEnd();
                p.WaitForExit();
                Assert.Equal(0, p.ExitCode);
                return output;
            }
        }

        /// <summary>
        /// Runs C# statements in Mono's csharp shell under the throwaway HOME, so they see the same
        /// registry store as the program; returns what they print.
        /// </summary>
        string Shell(string statements)
        {
            string script = Path.Combine(home, "script.cs");
            File.WriteAllText(script, "using Microsoft.Win32;\nvar cu = Registry.CurrentUser;\n" + statements);
            return Start("csharp", "\"" + script + "\"");
        }

        void Seed(params string[] pathNameValue)
        {
            string s = "";
            for (int i = 0; i < pathNameValue.Length; i += 3)
                s += "{ var k = cu.CreateSubKey(@\"" + pathNameValue[i] + "\"); k.SetValue(\"" + pathNameValue[i + 1] + "\", \"" + pathNameValue[i + 2] + "\"); k.Close(); } ";
            Shell(s);
        }

        /// <summary>For each path, 1 when the key is there, 0 when not.</summary>
        string Exist(params string[] paths)
        {
            return Shell(string.Join(" ", paths.Select(p => "Console.Write(cu.OpenSubKey(@\"" + p + "\") == null ? 0 : 1);")));
        }

        /// <summary>
        /// The four roots the class searches for a CAD version ("Host 2021"): the host's own key
        /// and the add-in's "&lt;first word of the version name&gt;Solids2021" key, each also under
        /// Wow6432Node.
        /// </summary>
        static string[] Roots(string version, string cad)
        {
            string host = cad.Split(' ')[0];
            string solids = version.Split(' ')[0] + "Solids" + cad.Split(' ')[1];
            return new[] { "Software\\" + solids + "\\", "Software\\Wow6432Node\\" + solids + "\\", "Software\\" + host + "\\", "Software\\Wow6432Node\\" + host + "\\" };
        }

        [Fact]
        public void DeletesTheVersionsKeysUnderAllFourRootsAndKeepsOthers()
        {
            string version = KnownVersions().First(v => Related(v) != null);
            string cad = Supported(version).Last();
            var roots = Roots(version, cad);
            var seed = new List<string>();
            var paths = new List<string>();
            foreach (string root in roots)
            {
                string ui = root + cad + "\\User Interface\\";
                seed.AddRange(new[] {
                    ui + "CommandManager\\PartContext\\Tab1", "RefName", version + " Tab",
                    ui + "CommandManager\\AssyContext\\Tab2", "RefName", "Other add-in",
                    ui + "CommandManager\\AssyContext\\Tab3", "RefName", Related(version),
                    ui + "Custom API Toolbars\\1", "Title", version,
                    ui + "Custom API Toolbars\\2", "Title", Related(version) });
                paths.AddRange(new[] { ui + "CommandManager\\PartContext\\Tab1", ui + "CommandManager\\AssyContext\\Tab2",
                    ui + "CommandManager\\AssyContext\\Tab3", ui + "Custom API Toolbars\\1", ui + "Custom API Toolbars\\2" });
            }
            Seed(seed.ToArray());
            Assert.Equal("11111111111111111111", Exist(paths.ToArray()));

            Run(version, "false");

            // Tabs go on the version or a related title; toolbars on the version name alone.
            Assert.Equal("01001010010100101001", Exist(paths.ToArray()));
        }

        [Fact]
        public void AnUnknownVersionDeletesNothing()
        {
            string version = KnownVersions().First();
            string cad = Supported(version)[0];
            string key = Roots(version, cad)[2] + cad + "\\User Interface\\Custom API Toolbars\\1";
            Seed(key, "Title", version);

            Run(version + " X", "false");

            Assert.Equal("1", Exist(key));
        }

        [Fact]
        public void AMissingVersionPrintsTheUsage()
        {
            Assert.StartsWith("Usage:", Run());
        }
    }
}
