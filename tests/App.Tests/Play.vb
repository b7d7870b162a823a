Imports System.Reflection

Namespace Battleship
''' <summary>
''' Plays the game through the form the program starts, MainFrm's default instance.
''' </summary>
Friend Module Play

    ''' <summary>Caption and message of the last box answered by AnswerNextBox.</summary>
    Friend Caption As String
    Friend Message As String

    Friend Function Form() As MainFrm
        Dim frm = My.MyProject.Forms.MainFrm
        If Not frm.Visible Then frm.Show()
        Return frm
    End Function

    ''' <summary>
    ''' Answers the next modal box (MsgBox, InputBox or About) with result, as a user would, and
    ''' keeps its caption and message; with every, each box after it too, until the returned timer
    ''' is stopped.
    ''' </summary>
    Friend Function AnswerNextBox(result As DialogResult, Optional every As Boolean = False) As Timer
        Caption = Nothing
        Message = Nothing
        Dim ticker As New Timer With {.Interval = 100}
        AddHandler ticker.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.Modal Then
                        If Not every Then ticker.Stop()
                        Caption = box.Text
                        Dim text = box.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                        If text IsNot Nothing Then Message = text.GetValue(box)
                        box.DialogResult = result
                        Exit For
                    End If
                Next
            End Sub
        ticker.Start()
        Return ticker
    End Function

    ''' <summary>The image that graphics holds under name.</summary>
    Friend Function Art(name As String) As Image
        Return CType(My.MyProject.Forms.graphics.Controls(name), PictureBox).Image
    End Function

    ''' <summary>Raises a control's event the way Windows Forms does, through its On... method.</summary>
    Friend Sub Raise(control As Object, onEvent As String, e As EventArgs)
        control.GetType.GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    Friend Sub Press(cell As PictureBox, Optional button As MouseButtons = MouseButtons.Left)
        Raise(cell, "OnMouseDown", New MouseEventArgs(button, 1, 5, 5, 0))
    End Sub

    Friend Function Cells(side As String) As IEnumerable(Of PictureBox)
        Return Form.Controls.OfType(Of PictureBox).Where(Function(pb) pb.Name.StartsWith("pb_" & side))
    End Function

    ''' <summary>The cell that holds the given Vessels slot.</summary>
    Friend Function CellOf(slot As Integer) As PictureBox
        Return Vessels(slot).Location
    End Function

    ''' <summary>A new game, its name already asked this run, with the player's fleet placed.</summary>
    Friend Function NewGameWithFleet() As MainFrm
        Dim frm = Form()
        AskedForName = True
        GameStage = "Idle"
        frm.btn_new_game.PerformClick()
        frm.btn_random.PerformClick()
        Return frm
    End Function

    ''' <summary>
    ''' Leaves one side's fleet (slots first to first + 13) one shot from sunk: carrier, battleship
    ''' and submarine sunk, the patrol boat's first part hit and its last part, first + 13, not.
    ''' </summary>
    Friend Sub SinkAllButTheLastPart(first As Integer)
        For slot = first To first + 12
            Vessels(slot).Hit = True
        Next
        MarkAsSunk(first)
        MarkAsSunk(first + 5)
        MarkAsSunk(first + 9)
    End Sub

    Friend Function StartedGame() As MainFrm
        Dim frm = NewGameWithFleet()
        CurrentPlayer = 0
        frm.btn_start.PerformClick()
        Return frm
    End Function

End Module
End Namespace
