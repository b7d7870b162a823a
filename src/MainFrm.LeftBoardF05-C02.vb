#Region "MainFrm"

Namespace Battleship
Partial Public Class MainFrm
    Inherits Form

#Region "Variables"


#End Region

#Region "Forms Methods"

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LF05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF05_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LF05.MouseUp
        ' Windows Forms captures the mouse for the square that received MouseDown. So this MouseUp
        ' is raised on the square where the press began, even when the button is released over
        ' another square. In that case sender is the pressed square, not the one under the cursor.
        ' e.Location is measured from the pressed square's top-left corner and can fall outside
        ' it, either negative or past its width and height. Passing sender and e through unchanged
        ' leaves both facts visible to DoBoardMouseUp.
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LF05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF05_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LF05.MouseMove
        ' MouseMove fires for every cursor movement over the square, whether or not a button is
        ' held. Whatever DoBoardMouseMove does therefore runs repeatedly while the pointer sweeps
        ' the board. While a button is held, capture keeps routing moves to the pressed square,
        ' with coordinates relative to it, even when the cursor is over a neighbouring square.
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LF05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF05_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LF05.MouseDown
        ' No check of e.Button is made here, so left, right and middle presses all reach
        ' DoBoardMouseDown. Any filtering by button has to happen in the shared method. The call
        ' is the same in every square's handler, and sender is the only argument that differs
        ' between squares. It is therefore the only way the shared logic can tell which square was
        ' pressed.
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LF05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF05_MouseLeave(sender As Object, e As EventArgs) Handles pb_LF05.MouseLeave
        ' MouseLeave supplies a plain EventArgs with no position and no button state. The only way
        ' to know which square the cursor left is through sender.
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LF05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF05_MouseEnter(sender As Object, e As EventArgs) Handles pb_LF05.MouseEnter
        ' MouseEnter also supplies a plain EventArgs, so the entered square is known only from
        ' sender. For a given square, Windows Forms raises MouseEnter before the first MouseMove.
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LF06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF06_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LF06.MouseUp
        ' The Handles clause only compiles while pb_LF06 is declared WithEvents on this form.
        ' Renaming the control in the designer without renaming it here breaks the build.
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LF06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF06_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LF06.MouseMove
        ' If this control's MouseMove were also attached with AddHandler, DoBoardMouseMove would
        ' run twice per move. The Handles wiring stays in place regardless.
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LF06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF06_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LF06.MouseDown
        ' Each square forwards its own MouseDown separately. A square whose handler is removed
        ' stops reporting presses, while the rest of the board keeps working.
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LF06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF06_MouseLeave(sender As Object, e As EventArgs) Handles pb_LF06.MouseLeave
        ' The leave notice goes through the same shared method as every other square, so no state
        ' is kept per handler here.
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LF06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF06_MouseEnter(sender As Object, e As EventArgs) Handles pb_LF06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LF07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LF07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LF07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LF07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LF07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LF07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LF07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF07_MouseLeave(sender As Object, e As EventArgs) Handles pb_LF07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LF07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF07_MouseEnter(sender As Object, e As EventArgs) Handles pb_LF07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LF08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LF08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LF08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LF08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LF08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LF08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LF08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF08_MouseLeave(sender As Object, e As EventArgs) Handles pb_LF08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LF08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF08_MouseEnter(sender As Object, e As EventArgs) Handles pb_LF08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LF09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LF09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LF09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LF09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LF09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LF09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LF09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF09_MouseLeave(sender As Object, e As EventArgs) Handles pb_LF09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LF09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF09_MouseEnter(sender As Object, e As EventArgs) Handles pb_LF09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LF10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LF10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LF10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LF10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LF10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LF10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LF10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF10_MouseLeave(sender As Object, e As EventArgs) Handles pb_LF10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LF10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF10_MouseEnter(sender As Object, e As EventArgs) Handles pb_LF10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LF01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LF01.MouseUp
        ' The position of a handler in this file has no effect on when it runs. Wiring comes from
        ' the Handles clause alone, so this handler sitting after pb_LF10's changes nothing.
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LF01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LF01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LF01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LF01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LF01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF01_MouseLeave(sender As Object, e As EventArgs) Handles pb_LF01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LF01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LF01_MouseEnter(sender As Object, e As EventArgs) Handles pb_LF01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LE02 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LE02.MouseUp
        ' Like every handler above, this only forwards the event. Any change to what a release
        ' does belongs in DoBoardMouseUp, which all squares share, not in this handler.
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LE02 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LE02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LE02 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE02_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LE02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LE02 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE02_MouseLeave(sender As Object, e As EventArgs) Handles pb_LE02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LE02 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE02_MouseEnter(sender As Object, e As EventArgs) Handles pb_LE02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LE03 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE03_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LE03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LE03 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE03_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LE03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LE03 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE03_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LE03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LE03 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE03_MouseLeave(sender As Object, e As EventArgs) Handles pb_LE03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LE03 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE03_MouseEnter(sender As Object, e As EventArgs) Handles pb_LE03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LE04 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE04_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LE04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LE04 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE04_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LE04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LE04 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE04_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LE04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LE04 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE04_MouseLeave(sender As Object, e As EventArgs) Handles pb_LE04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LE04 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE04_MouseEnter(sender As Object, e As EventArgs) Handles pb_LE04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LE05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE05_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LE05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LE05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE05_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LE05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LE05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE05_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LE05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LE05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE05_MouseLeave(sender As Object, e As EventArgs) Handles pb_LE05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LE05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE05_MouseEnter(sender As Object, e As EventArgs) Handles pb_LE05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LE06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE06_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LE06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LE06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE06_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LE06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LE06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE06_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LE06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LE06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE06_MouseLeave(sender As Object, e As EventArgs) Handles pb_LE06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LE06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE06_MouseEnter(sender As Object, e As EventArgs) Handles pb_LE06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LE07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LE07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LE07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LE07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LE07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LE07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LE07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE07_MouseLeave(sender As Object, e As EventArgs) Handles pb_LE07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LE07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE07_MouseEnter(sender As Object, e As EventArgs) Handles pb_LE07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LE08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LE08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LE08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LE08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LE08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LE08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LE08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE08_MouseLeave(sender As Object, e As EventArgs) Handles pb_LE08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LE08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE08_MouseEnter(sender As Object, e As EventArgs) Handles pb_LE08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LE09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LE09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LE09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LE09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LE09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LE09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LE09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE09_MouseLeave(sender As Object, e As EventArgs) Handles pb_LE09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LE09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE09_MouseEnter(sender As Object, e As EventArgs) Handles pb_LE09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LE10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LE10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LE10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LE10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LE10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LE10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LE10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE10_MouseLeave(sender As Object, e As EventArgs) Handles pb_LE10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LE10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE10_MouseEnter(sender As Object, e As EventArgs) Handles pb_LE10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LE01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LE01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LE01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LE01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LE01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LE01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LE01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE01_MouseLeave(sender As Object, e As EventArgs) Handles pb_LE01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LE01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LE01_MouseEnter(sender As Object, e As EventArgs) Handles pb_LE01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LD02 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LD02.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LD02 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LD02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LD02 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD02_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LD02.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LD02 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD02_MouseLeave(sender As Object, e As EventArgs) Handles pb_LD02.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LD02 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD02_MouseEnter(sender As Object, e As EventArgs) Handles pb_LD02.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LD03 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD03_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LD03.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LD03 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD03_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LD03.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LD03 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD03_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LD03.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LD03 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD03_MouseLeave(sender As Object, e As EventArgs) Handles pb_LD03.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LD03 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD03_MouseEnter(sender As Object, e As EventArgs) Handles pb_LD03.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LD04 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD04_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LD04.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LD04 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD04_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LD04.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LD04 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD04_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LD04.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LD04 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD04_MouseLeave(sender As Object, e As EventArgs) Handles pb_LD04.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LD04 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD04_MouseEnter(sender As Object, e As EventArgs) Handles pb_LD04.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LD05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD05_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LD05.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LD05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD05_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LD05.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LD05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD05_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LD05.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LD05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD05_MouseLeave(sender As Object, e As EventArgs) Handles pb_LD05.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LD05 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD05_MouseEnter(sender As Object, e As EventArgs) Handles pb_LD05.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LD06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD06_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LD06.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LD06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD06_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LD06.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LD06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD06_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LD06.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LD06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD06_MouseLeave(sender As Object, e As EventArgs) Handles pb_LD06.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LD06 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD06_MouseEnter(sender As Object, e As EventArgs) Handles pb_LD06.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LD07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD07_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LD07.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LD07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD07_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LD07.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LD07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD07_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LD07.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LD07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD07_MouseLeave(sender As Object, e As EventArgs) Handles pb_LD07.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LD07 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD07_MouseEnter(sender As Object, e As EventArgs) Handles pb_LD07.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LD08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD08_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LD08.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LD08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD08_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LD08.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LD08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD08_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LD08.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LD08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD08_MouseLeave(sender As Object, e As EventArgs) Handles pb_LD08.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LD08 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD08_MouseEnter(sender As Object, e As EventArgs) Handles pb_LD08.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LD09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD09_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LD09.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LD09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD09_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LD09.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LD09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD09_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LD09.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LD09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD09_MouseLeave(sender As Object, e As EventArgs) Handles pb_LD09.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LD09 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD09_MouseEnter(sender As Object, e As EventArgs) Handles pb_LD09.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LD10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD10_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LD10.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LD10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD10_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LD10.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LD10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD10_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LD10.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LD10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD10_MouseLeave(sender As Object, e As EventArgs) Handles pb_LD10.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LD10 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD10_MouseEnter(sender As Object, e As EventArgs) Handles pb_LD10.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LD01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD01_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LD01.MouseUp
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LD01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD01_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LD01.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseDown event of the PB_LD01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD01_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_LD01.MouseDown
        DoBoardMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseLeave event of the PB_LD01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD01_MouseLeave(sender As Object, e As EventArgs) Handles pb_LD01.MouseLeave
        DoBoardMouseLeave(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseEnter event of the PB_LD01 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub pb_LD01_MouseEnter(sender As Object, e As EventArgs) Handles pb_LD01.MouseEnter
        DoBoardMouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseUp event of the PB_LC02 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LC02_MouseUp(sender As Object, e As MouseEventArgs) Handles pb_LC02.MouseUp
        ' Capture applies here as for every square. A release over a different square is still
        ' reported on the square where the button went down.
        DoBoardMouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Handles the MouseMove event of the PB_LC02 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="MouseEventArgs" /> instance containing the event data.</param>
    Private Sub pb_LC02_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_LC02.MouseMove
        DoBoardMouseMove(sender, e)
    End Sub

#End Region


End Class
End Namespace

#End Region
