using Microsoft.SmallBasic.Library;
using Microsoft.SmallBasic.Library.Internal;

internal sealed class _SmallBasicProgram
{
	/// <summary>
	/// Counts squid cells hit. The game is won when it reaches 9, the number of cells each layout
	/// in makesquids places.
	/// </summary>
	private static Primitive hits;

	/// <summary>
	/// Shots left. It is set to 30 in _Main and lowered only after a new, non-repeated shot.
	/// </summary>
	private static Primitive shots;

	/// <summary>
	/// Count of accepted shots, used as the next key into history, so keys run 0, 1, 2 and so on.
	/// </summary>
	private static Primitive iterations;

	private static Primitive row;

	private static Primitive col;

	/// <summary>
	/// Holds every accepted shot as a "= row col =" string and is searched by value to refuse
	/// repeats.
	/// </summary>
	private static Primitive history;

	/// <summary>
	/// Board keyed by row letter, then by column number. Each cell holds "w" for water or "s" for
	/// squid.
	/// </summary>
	private static Primitive map;

	private static Primitive scenario;

	/// <summary>
	/// Column counter shared by the eight fill loops in initiatlizemap.
	/// </summary>
	private static Primitive c;

	internal static void _Main()
	{
		SmallBasicApplication.BeginProgram();
		TextWindow.Title = "Sploosh / Kaboom!";
		// Must run before the loop so every cell A1 to H8 exists and the squids are placed.
		initiatlizemap();
		hits = 0;
		shots = 30;
		iterations = 0;
		TextWindow.WriteLine((Primitive)"Giant Squids r' attakin' the boat! Ye have " + shots + (Primitive)" shots. Fire!");
		while (true)
		{
			TextWindow.Write("Select Row (A - H): ");
			row = TextWindow.Read();
			TextWindow.Write("Select Column (1 - 8): ");
			col = TextWindow.Read();
			// Compares the exact typed text, so a repeated entry is rejected without spending a
			// shot.
			if (Primitive.ConvertToBoolean(Array.ContainsValue(history, (Primitive)"= " + row + col + (Primitive)" =")))
			{
				TextWindow.WriteLine("You already shot there, select again");
				continue;
			}
			history = Primitive.SetArrayValue((Primitive)"= " + row + col + (Primitive)" =", history, iterations);
			// Reads the row array, then the column within it. Any input that does not name an "s"
			// cell, including one off the board, counts as a miss and still spends a shot.
			if (Primitive.ConvertToBoolean(Primitive.GetArrayValue(Primitive.GetArrayValue(map, row), col) == (Primitive)"s"))
			{
				TextWindow.WriteLine("KABOOOOM!!!  Good Shot");
				hits = hits + 1;
				// The inner call writes "w" into a copy of the row and the outer call stores that
				// row back into map. Turning the cell to water keeps it from scoring twice.
				map = Primitive.SetArrayValue(Primitive.SetArrayValue("w", Primitive.GetArrayValue(map, row), col), map, row);
			}
			else
			{
				TextWindow.WriteLine("SPLOOOSH!  miss");
			}
			shots = shots - 1;
			iterations = iterations + 1;
			// The win check runs before the out-of-shots check, so a ninth hit on the last shot
			// still wins.
			if (Primitive.ConvertToBoolean(hits == 9))
			{
				TextWindow.WriteLine("");
				TextWindow.WriteLine("");
				TextWindow.WriteLine("You destroyed all of the Squids.");
				TextWindow.WriteLine("You Won");
				break;
			}
			if (Primitive.ConvertToBoolean(shots == 0))
			{
				TextWindow.WriteLine("");
				TextWindow.WriteLine("");
				TextWindow.WriteLine("You ran out of shots!!!  The Squids Win");
				break;
			}
		}
		// Keeps the text window open until a key is pressed, so the final message can be read.
		TextWindow.PauseIfVisible();
		SmallBasicApplication.EndProgram();
	}

	internal static void makesquids()
	{
		// Returns 1 or 2, picking one of two fixed layouts.
		scenario = Math.GetRandomNumber(2);
		if (Primitive.ConvertToBoolean(scenario == 1))
		{
			// First layout: B2 to B4, C5 to F5, then E6 and E7, nine distinct cells in all.
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "B"), 2), map, "B");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "B"), 3), map, "B");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "B"), 4), map, "B");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "C"), 5), map, "C");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "D"), 5), map, "D");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "E"), 5), map, "E");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "F"), 5), map, "F");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "E"), 6), map, "E");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "E"), 7), map, "E");
		}
		else
		{
			// Second layout: C3 to E3, E1 to H1, then A5 and A6, again nine cells.
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "C"), 3), map, "C");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "D"), 3), map, "D");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "E"), 3), map, "E");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "E"), 1), map, "E");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "F"), 1), map, "F");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "G"), 1), map, "G");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "H"), 1), map, "H");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "A"), 5), map, "A");
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("s", Primitive.GetArrayValue(map, "A"), 6), map, "A");
		}
	}

	internal static void initiatlizemap()
	{
		// Each loop writes "w" to columns 1 to 8 of one row and stops once c reaches 9.
		c = 1;
		while (true)
		{
			if (!Primitive.ConvertToBoolean(c <= 8))
			{
				break;
			}
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("w", Primitive.GetArrayValue(map, "A"), c), map, "A");
			c = c + 1;
		}
		c = 1;
		while (true)
		{
			if (!Primitive.ConvertToBoolean(c <= 8))
			{
				break;
			}
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("w", Primitive.GetArrayValue(map, "B"), c), map, "B");
			c = c + 1;
		}
		c = 1;
		while (true)
		{
			if (!Primitive.ConvertToBoolean(c <= 8))
			{
				break;
			}
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("w", Primitive.GetArrayValue(map, "C"), c), map, "C");
			c = c + 1;
		}
		c = 1;
		while (true)
		{
			if (!Primitive.ConvertToBoolean(c <= 8))
			{
				break;
			}
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("w", Primitive.GetArrayValue(map, "D"), c), map, "D");
			c = c + 1;
		}
		c = 1;
		while (true)
		{
			if (!Primitive.ConvertToBoolean(c <= 8))
			{
				break;
			}
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("w", Primitive.GetArrayValue(map, "E"), c), map, "E");
			c = c + 1;
		}
		c = 1;
		while (true)
		{
			if (!Primitive.ConvertToBoolean(c <= 8))
			{
				break;
			}
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("w", Primitive.GetArrayValue(map, "F"), c), map, "F");
			c = c + 1;
		}
		c = 1;
		while (true)
		{
			if (!Primitive.ConvertToBoolean(c <= 8))
			{
				break;
			}
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("w", Primitive.GetArrayValue(map, "G"), c), map, "G");
			c = c + 1;
		}
		c = 1;
		while (true)
		{
			if (!Primitive.ConvertToBoolean(c <= 8))
			{
				break;
			}
			map = Primitive.SetArrayValue(Primitive.SetArrayValue("w", Primitive.GetArrayValue(map, "H"), c), map, "H");
			c = c + 1;
		}
		// Called last, because running the fill loops after it would overwrite the squids with
		// water.
		makesquids();
	}
}
