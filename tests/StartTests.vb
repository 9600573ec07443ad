''' <summary>Job 1, Start: Form1 shows its menu, and every menu item opens its screen against the stand-in.</summary>
<Collection("db")>
Public Class StartTests
    Public Sub New()
        Seed.Fresh()
        Ui.Reset()
    End Sub

    <Fact>
    Public Sub EveryMenuItemOpensItsScreen()
        ' Each item's screen is taken as the single form that was not open before its click, so a
        ' click that opens no form or more than one fails the test. Closing each screen before the
        ' next click keeps that difference to one form, and no message box may appear on the way.
        Dim menu As New galbeRio.Form1
        menu.Show()
        Dim items = {menu.EnterClaimsToolStripMenuItem, menu.EnterPreAuthsToolStripMenuItem, menu.ViewClaimsToolStripMenuItem,
                     menu.EditClaimsToolStripMenuItem, menu.AddNewBatchToolStripMenuItem, menu.ViewOpenBatchesToolStripMenuItem,
                     menu.ManageModifiersToolStripMenuItem}
        Dim opened As New List(Of String)
        For Each item In items
            Dim before = Application.OpenForms.Cast(Of Form).ToList()
            item.PerformClick()
            Ui.Pump(200)
            Dim screen = Application.OpenForms.Cast(Of Form).Except(before).Single()
            opened.Add(screen.GetType().Name)
            screen.Close()
        Next
        Assert.Equal({"frmClaim", "frmPreAuth", "frmClaimViewer", "frmClaimEdit", "frmBatchAdd", "frmBatchControl", "frmAddModifier"}, opened)
        Assert.Empty(Ui.Messages)
        menu.Close()
    End Sub
End Class
