// Stand-in for Small Basic's library, which no registry serves: only what the Sploosh game calls.
// The text window is the console.
using System;

namespace Microsoft.SmallBasic.Library
{
    public static class Array
    {
        public static Primitive ContainsValue(Primitive array, Primitive value) => Primitive.FromBoolean(array.HoldsValue(value));
    }

    public static class Math
    {
        /// <summary>A whole number from 1 to maxNumber.</summary>
        public static Primitive GetRandomNumber(Primitive maxNumber) => Random.Shared.Next(1, int.Parse(maxNumber.ToString()) + 1);
    }

    public static class TextWindow
    {
        public static Primitive Title { set => Console.Title = value.ToString(); }

        public static void Write(Primitive data) => Console.Write(data.ToString());

        public static void WriteLine(Primitive data) => Console.WriteLine(data.ToString());

        /// <summary>A line typed at the console. The end of input closes the window, and so ends the program.</summary>
        public static Primitive Read()
        {
            var line = Console.ReadLine();
            if (line == null)
            {
                Environment.Exit(0);
            }
            return line;
        }

        public static void PauseIfVisible()
        {
            Console.Write("Press Enter to continue...");
            Console.ReadLine();
        }
    }
}

namespace Microsoft.SmallBasic.Library.Internal
{
    /// <summary>The console needs no setting up before the program, nor closing after it.</summary>
    public static class SmallBasicApplication
    {
        public static void BeginProgram()
        {
        }

        public static void EndProgram()
        {
        }
    }
}
