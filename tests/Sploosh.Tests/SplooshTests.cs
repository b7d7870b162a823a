/*
 * Runs the built game as its own dotnet process, typing each shot as a row line then a column
 * line, and checks the console output. The first test fires at the squid cells of both layouts, so
 * whichever layout is drawn, its nine cells are hit and the game is won. The second fires 29 water
 * cells, repeats the first of them, then fires a thirtieth new one, so it expects one repeat
 * message, thirty misses and a loss.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using Xunit;

public class SplooshTests
{
    private static readonly string[] Squids =
    {
        "B2", "B3", "B4", "C5", "D5", "E5", "F5", "E6", "E7",
        "C3", "D3", "E3", "E1", "F1", "G1", "H1", "A5", "A6",
    };

    private static readonly string[] Water =
        (from row in "ABCDEFGH" from col in "12345678" select $"{row}{col}").Except(Squids).ToArray();

    /// <summary>Plays the game as a user would, typing row and column of each shot.</summary>
    private static string Play(params string[] shots)
    {
        var start = new ProcessStartInfo("dotnet", Path.Combine(AppContext.BaseDirectory, "Sploosh.dll"))
        {
            RedirectStandardInput = true,
            RedirectStandardOutput = true,
        };
        using var game = Process.Start(start);
        foreach (var shot in shots)
        {
            game.StandardInput.WriteLine(shot[0]);
            game.StandardInput.WriteLine(shot.Substring(1));
        }
        // Closing input lets the final pause return and the game exit.
        game.StandardInput.Close();
        var output = game.StandardOutput.ReadToEnd();
        Assert.True(game.WaitForExit(30000));
        return output;
    }

    private static int Count(string output, string text) => Regex.Matches(output, Regex.Escape(text)).Count;

    [Fact]
    public void SquidCellsOfBothLayoutsWinInEitherLayout()
    {
        var output = Play(Squids);

        Assert.Equal(9, Count(output, "KABOOOOM!!!"));
        Assert.Contains("You Won", output);
    }

    [Fact]
    public void ThirtyMissesLoseAndARepeatedCellCostsNoShot()
    {
        var output = Play(Water.Take(29).Append(Water[0]).Append(Water[29]).ToArray());

        Assert.Equal(1, Count(output, "You already shot there"));
        Assert.Equal(30, Count(output, "SPLOOOSH!"));
        Assert.Contains("The Squids Win", output);
        Assert.DoesNotContain("You Won", output);
    }
}
