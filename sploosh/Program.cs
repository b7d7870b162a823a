/// <summary>
/// Starts the program by handing control to the Sploosh game's entry method.
/// </summary>
internal static class Program
{
    private static void Main() => _SmallBasicProgram._Main();
}
