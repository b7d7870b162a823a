/*
 * Holds a fleet of ten ships on one Grid and turns text commands into ship placements. PlaceShip
 * checks the command format, picks the next unplaced ship of the requested type, checks its cells
 * against active ships and the grid, and then enables the ship; each failure throws a
 * BattleshipException. The other methods read ship states to paint placed ships and to report
 * whether the fleet is ready, damaged or destroyed.
 */
using System;
using System.Collections.Generic;
using System.Linq;

namespace Battleship
{
    public class Fleet
    {
        /// <summary>
        /// These index constants name each ship's position in Ships in the order the constructor
        /// fills it.
        /// </summary>
        private const int AIRCRAFT_CARRIER = 0;
        private const int BATTLE_CRUCIER_1 = 1;
        private const int BATTLE_CRUCIER_2 = 2;
        private const int SUBMARINE_1 = 3;
        private const int SUBMARINE_2 = 4;
        private const int SUBMARINE_3 = 5;
        private const int TORPEDO_BOAT_1 = 6;
        private const int TORPEDO_BOAT_2 = 7;
        private const int TORPEDO_BOAT_3 = 8;
        private const int TORPEDO_BOAT_4 = 9;

        public Grid Grid { get; set; }
        public List<Ship> Ships { get; set; }

        /// <summary>
        /// Builds the fixed roster in that index order: one carrier, two cruisers, three submarines
        /// and four torpedo boats, all sharing this fleet's Grid.
        /// </summary>
        public Fleet(Grid grid)
        {
            this.Grid = grid;
            this.Ships = new List<Ship>();
            this.Ships.Add(new Ship(ShipType.AircfratfCarrier, this.Grid));
            this.Ships.Add(new Ship(ShipType.BattleCrucier, this.Grid));
            this.Ships.Add(new Ship(ShipType.BattleCrucier, this.Grid));
            this.Ships.Add(new Ship(ShipType.Submarine, this.Grid));
            this.Ships.Add(new Ship(ShipType.Submarine, this.Grid));
            this.Ships.Add(new Ship(ShipType.Submarine, this.Grid));
            this.Ships.Add(new Ship(ShipType.TorpedoBoat, this.Grid));
            this.Ships.Add(new Ship(ShipType.TorpedoBoat, this.Grid));
            this.Ships.Add(new Ship(ShipType.TorpedoBoat, this.Grid));
            this.Ships.Add(new Ship(ShipType.TorpedoBoat, this.Grid));
        }

        private void ValidatePlaceShipCommand(string command)
        {
            // The expected form is TYPE-POSITION-ORIENTATION in any case; "s-c4-v" becomes S, C4
            // and V, while a missing or extra dash gives a part count other than three.
            string[] p = command.ToUpper().Split('-');
            if (p.Length != 3)
            {
                throw new BattleshipException($"INVALID COMMAND ({command})");
            }
            // This is a substring test, so "AB" also passes; only the first character is used
            // later, and an empty part has none.
            if (p[0].Length == 0 || !"ABST".Contains(p[0]))
            {
                throw new BattleshipException($"INVALID SHIP TYPE ({p[0]})");
            }
            if (!this.Grid.CellPositionIsValid(p[1]))
            {
                throw new BattleshipException($"INVALID PLACE ({p[1]})");
            }
            if (p[2].Length == 0 || !"HV".Contains(p[2]))
            {
                throw new BattleshipException($"INVALID SHIP ORIENTATION ({p[2]})");
            }
        }
        private List<string> ValidateOverlappingAndOutOfGrid(ShipType type, string position, ShipOrientation orientation)
        {
            // The returned list holds the names of the cells the ship would cover, and it can
            // include names that the grid lacks.
            var cells = this.Grid.PossibleCellsByShip(type, position, orientation);
            foreach (var ship in this.Ships)
            {
                // Only ships in the Active state are compared, so an overlap with a ship in any
                // other state is not reported.
                if (ship.State == ShipState.Active)
                {
                    var intersection = cells.Intersect(ship.Cells.Select(cell => cell.Name));
                    if (intersection.Count() > 0)
                    {
                        throw new BattleshipException($"BUSSY ({intersection.First()})");
                    }
                }
            }

            // This check runs after the overlap test, so a placement that both overlaps and leaves
            // the grid reports BUSSY.
            cells.ForEach(cell => {
                if (!this.Grid.Cells.ContainsKey(cell))
                {
                    throw new BattleshipException($"OUTSIDE ({cell})");
                }
            });
            return cells;
        }
        public void PlaceShip(string command)
        {
            ValidatePlaceShipCommand(command);

            string[] p = command.ToUpper().Split('-');
            // The first character's code is cast directly, so 'S' becomes ShipType value 83; the
            // orientation letter is cast the same way.
            ShipType shipType = (ShipType)p[0][0];
            string shipPosition = p[1];
            ShipOrientation shipOrientation = (ShipOrientation)p[2][0];

            // This takes the first inactive ship of that type, so repeated commands fill the
            // roster slots in list order; when none is left, the cells are never checked and
            // COMPLETE is thrown.
            var ship = this.Ships.Find(s => s.Type == shipType && s.State == ShipState.Inactive);
            if (ship != null)
            {
                var cells = ValidateOverlappingAndOutOfGrid(shipType, shipPosition, shipOrientation);
                // This is reached only after every check has passed, so a rejected command enables
                // no ship.
                ship.Enable(shipPosition, shipOrientation, cells);
            }
            else
            {
                throw new BattleshipException($"COMPLETE ({shipType.ToString()}(s) are complete)");
            }
        }
        public void Paint()
        {
            foreach (var ship in this.Ships)
            {
                if (ship.State != ShipState.Inactive)
                {
                    ship.Paint();
                }
            }
        }
        public bool IsReadyToPLay()
        {
            // This returns true only when no ship is still Inactive, which means all ten ships
            // have been placed.
            foreach (var ship in this.Ships)
            {
                if (ship.State == ShipState.Inactive)
                {
                    return false;
                }
            }
            return true;
        }
        public bool IsDamaged()
        {
            foreach (var ship in this.Ships)
            {
                if (ship.State == ShipState.Damaged)
                {
                    return true;
                }
            }
            return false;
        }
        public bool IsDestroyed()
        {
            // This returns true only when every ship is Destroyed; one ship in any other state,
            // including Inactive, makes it false.
            foreach (var ship in this.Ships)
            {
                if (ship.State != ShipState.Destroyed)
                {
                    return false;
                }
            }
            return true;
        }
    }
}
