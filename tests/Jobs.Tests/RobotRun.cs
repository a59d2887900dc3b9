/*
 * Runs the program's Main in this process with typed answers and captured output, against one
 * temporary drive folder shared by all tests. Because console streams and the drive environment
 * variable are process-wide, the assembly turns off parallel test runs.
 */
using System;
using System.IO;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Jobs.Tests
{
    /// <summary>Runs the start as a user does, with a drive folder of its own, typed answers and captured output.</summary>
    internal static class RobotRun
    {
        internal static string Drive { get; } = Directory.CreateTempSubdirectory("drive").FullName;

        internal static (int Code, string Out, string Err) Start(string answers, params string[] args)
        {
            // Set on each start; drive items read it whenever they resolve a path.
            Environment.SetEnvironmentVariable("O365_DRIVE_FOLDER", Drive);
            var output = new StringWriter();
            var error = new StringWriter();
            var (oldIn, oldOut, oldErr) = (Console.In, Console.Out, Console.Error);
            Console.SetIn(new StringReader(answers));
            Console.SetOut(output);
            Console.SetError(error);
            try
            {
                return (Robot.Program.Main(args), output.ToString(), error.ToString());
            }
            finally
            {
                // Restored even when Main throws, so later tests and the runner get their own
                // streams back.
                Console.SetIn(oldIn);
                Console.SetOut(oldOut);
                Console.SetError(oldErr);
            }
        }

        internal static string DriveFile(string name, string text)
        {
            File.WriteAllText(Path.Combine(Drive, name), text);
            return name;
        }
    }
}
