/*
 * Carries the text of a rejected fleet command, such as INVALID COMMAND.
 */
using System;

namespace Battleship
{
    public class BattleshipException : Exception
    {
        public BattleshipException(string message) : base(message)
        {
        }
    }
}
