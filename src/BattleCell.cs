/*
 * Draws one board cell according to its hit state. Paint picks a mark from State, then draws a
 * gray outline over it, using the Graphics canvas and the X, Y and Size from the base Cell. A new
 * cell starts Empty, and it can hold a Ship reference.
 */
using System.Drawing;
using System.Windows.Forms;

namespace Battleship
{
    public class BattleCell : Cell
    {
        public Ship Ship { get; set; }
        public BattleCellState State { get; set; }

        public BattleCell(Graphics canvas, string name, int row, int col, int size) : base(canvas, name, row, col, size)
        {
            this.State = BattleCellState.Empty;
        }

        private void PaintAsEmpty()
        {
            var pen = new Pen(Color.Gray);
            canvas.DrawRectangle(pen, this.X, this.Y, this.Size, this.Size);
            pen.Dispose();
        }

        private void PaintAsFailed()
        {
            var brush = new SolidBrush(Color.White);
            // The circle is inset by a sixth of Size on each side and is two thirds of Size
            // across, so it stays centered; with Size 30 it starts 5 pixels in and is 20 pixels
            // wide, with integer division rounding down.
            canvas.FillEllipse(brush, this.X + Size / 6, this.Y + Size / 6, Size * 2 / 3, Size * 2 / 3);
            brush.Dispose();
        }

        private void PaintAsDamaged()
        {
            var pen = new Pen(Color.Red, 2);
            canvas.DrawLine(pen, this.X, this.Y, this.X + Size, this.Y + Size);
            canvas.DrawLine(pen, this.X, this.Y + Size, this.X + Size, this.Y);
            pen.Dispose();
        }

        private void PaintAsDestroyed()
        {
            var pen = new Pen(Color.Red, 3);
            canvas.DrawRectangle(pen, this.X, this.Y, Size, Size);
            canvas.DrawLine(pen, this.X, this.Y, this.X + Size, this.Y + Size);
            canvas.DrawLine(pen, this.X, this.Y + Size, this.X + Size, this.Y);
            pen.Dispose();
        }

        public override void Paint()
        {
            switch (this.State)
            {
                case BattleCellState.Empty:
                    PaintAsEmpty();
                    break;
                case BattleCellState.Failed:
                    PaintAsFailed();
                    break;
                case BattleCellState.Damaged:
                    PaintAsDamaged();
                    break;
                case BattleCellState.Destroyed:
                    PaintAsDestroyed();
                    break;
            }
            // This runs after every case, so every cell gets the gray border, and on a destroyed
            // cell it is drawn over the red rectangle.
            PaintAsEmpty();
        }
    }
}
