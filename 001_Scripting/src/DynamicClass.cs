using System;
using System.Linq;
using System.Diagnostics;
using System.IO;
using WeifenLuo.WinFormsUI.Docking;
using PRINETOR.Ynote.UI;
using PRINETOR.Ynote.Classic.UI;

namespace Scripting
{
    public class DynamicClass
    {
        public DynamicClass()
        {

        }
        /// <summary>
        /// This class contains static methods for building the current running program
        /// </summary>
        public static class CmdBuild
        {
            /// <summary>
            /// This is a function that will automatically run from YNote's plugin environment
            /// </summary>
            public static void RunTask(string[] arguments, IYnote ynote)
            {
                // The first argument is the command and the second its argument string. With fewer
                // than two, nothing runs.
                if (arguments.Length < 2)
                    return;

                ProcessStartInfo _processinfo = new ProcessStartInfo(arguments[0], arguments[1]);

                // Only the exact string "false" launches the command visibly and uncaptured. A
                // missing third argument or any other value runs it hidden.
                if (arguments.Length > 2 && arguments[2] == "false")
                {
                    // Nothing waits on the visible process, so its handle is released at once.
                    using (Process.Start(_processinfo)) { }
                    return;
                }

                _processinfo.CreateNoWindow = true;
                _processinfo.WindowStyle = ProcessWindowStyle.Hidden;
                _processinfo.RedirectStandardOutput = true;
                _processinfo.RedirectStandardError = true;
                // Redirecting output and error requires UseShellExecute to be false, or
                // Process.Start throws.
                _processinfo.UseShellExecute = false;

                Process process = Process.Start(_processinfo);
                string output = "";
                string error = "";
                // The error text is read alongside the output, so that neither pipe fills up and
                // blocks the build.
                var error_read = process.StandardError.ReadToEndAsync();

                using (StreamReader output_reader = process.StandardOutput)
                {
                    // ReadToEnd blocks until the process closes its output, so the caller waits
                    // for the build to end.
                    output = output_reader.ReadToEnd();
                }
                using (StreamReader error_reader = process.StandardError)
                {
                    error = error_read.Result;
                }
                process.Dispose();

                string result = "Build Finished\r\n";

                // Any error text replaces the standard output entirely, and both get the "Build
                // Finished" header.
                if (string.IsNullOrEmpty(error))
                    ShowOutput(result + output, ynote.Panel);
                else
                    ShowOutput(result + error, ynote.Panel);
            }

            /// <summary>
            /// Shows the message in the build output window, reusing an open one if present
            /// </summary>
            private static void ShowOutput(string message, DockPanel panel)
            {
                PRINETOR.Ynote.Classic.UI.BuildOutput build_output = null;
                var contents = panel.Contents.OfType<PRINETOR.Ynote.Classic.UI.BuildOutput>();
                // An open build output window is reused, so messages accumulate in it.
                if (contents.Count() > 0)
                    build_output = contents.First();
                else
                    build_output = new PRINETOR.Ynote.Classic.UI.BuildOutput();

                build_output.AddOutput(message);
                build_output.Show(panel, DockState.DockBottom);
                build_output.GoToEnd();
            }
        }
    }
}
