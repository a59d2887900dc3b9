// The answers that the stand-in services (task centre, mail) ask for at the console.
using System;

namespace UiPath.Platform
{
    internal static class ConsolePrompt
    {
        /// <summary>Prints the question and returns the line typed; end of input stops the run.</summary>
        internal static string Ask(string question)
        {
            Console.Write(question + " ");
            return Console.ReadLine()?.Trim() ?? throw new InvalidOperationException($"End of input while waiting for an answer to: {question}");
        }
    }
}
