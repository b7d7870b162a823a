Namespace Battleship
Public Class StartTests

    <Fact>
    Public Sub LoadShowsSavedBestOfAndDisablesPlacingAndStart()
        Dim frm = My.MyProject.Forms.MainFrm
        frm.Show()
        Assert.Equal(My.MySettings.Default.BestOf.ToString, frm.cmb_bestof.Text)
        Assert.False(frm.btn_random.Enabled)
        Assert.False(frm.btn_start.Enabled)
        Assert.NotNull(CrossHairCursor)
    End Sub

End Class
End Namespace
