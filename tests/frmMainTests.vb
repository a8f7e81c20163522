''' <summary>
''' Drives frmMain by setting its text boxes and checkbox, then reading back the result labels and
''' TopMost; the form recomputes whenever a box's text changes. xUnit creates a fresh instance, and
''' so a fresh form, for each test, and Dispose releases it. One test instead runs the built
''' assembly under mono.
''' </summary>
Public Class frmMainTests
    Implements IDisposable

    Private ReadOnly f As New frmMain

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    Private Function Labels() As String()
        Return {f.lblSC2.Text, f.lblLC2.Text, f.lblSC1.Text, f.lblLC1.Text}
    End Function

    <Fact>
    Public Sub StartOpensTheMainFormAndKeepsRunning()
        Dim p As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(frmMain).Assembly.Location & """") With {.UseShellExecute = False})
        Try
            ' WaitForExit returns False on timeout, so the test passes only if the process is
            ' still alive after five seconds.
            Assert.False(p.WaitForExit(5000))
        Finally
            If Not p.HasExited Then p.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ResourcesWithKGiveTheCargoShipsNeeded()
        f.txtMetal.Text = "2.5k"
        f.txtCrystal.Text = "7.5k"
        f.txtDeut.Text = "1kk"
        ' Here k multiplies by 1,000 and kk by 1,000,000, giving a total of 1,010,000;
        ' 1,010,000/5,000 = 202 and 1,010,000/25,000 = 40.4, rounded up to 41.
        Assert.Equal({"( 202 )", "( 41 )"}, {f.lblSC2.Text, f.lblLC2.Text})
    End Sub

    <Fact>
    Public Sub ShipsOnHandGiveTheShipsStillNeeded()
        f.txtMetal.Text = "12k"
        f.txtSC.Text = "1"
        Assert.Equal({"( 2 )", "( 1 )"}, {f.lblSC1.Text, f.lblLC1.Text})
        f.txtLC.Text = "1"
        ' Each ship from txtLC offsets five from txtSC, so 3-1-5 = -3, and 1-1 = 0.
        Assert.Equal({"( -3 )", "( 0 )"}, {f.lblSC1.Text, f.lblLC1.Text})
        f.txtLC.Text = "100k"
        Assert.Equal({"( -499998 )", "( -99999 )"}, {f.lblSC1.Text, f.lblLC1.Text})
    End Sub

    <Fact>
    Public Sub AlwaysOnTopSetsAndClearsTopMost()
        f.chkAlwaysOnTop.Checked = True
        Assert.True(f.TopMost)
        f.chkAlwaysOnTop.Checked = False
        Assert.False(f.TopMost)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheBoxesAndRecomputes()
        f.txtMetal.Text = "12k"
        f.txtCrystal.Text = "1"
        f.txtDeut.Text = "1"
        f.txtSC.Text = "1"
        f.txtLC.Text = "1"
        ' OnClick is protected, so reflection is used to raise Click as a user click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.lblClearAll, {EventArgs.Empty})
        Assert.Equal({"", "", "", "", ""}, {f.txtMetal.Text, f.txtCrystal.Text, f.txtDeut.Text, f.txtSC.Text, f.txtLC.Text})
        Assert.Equal({"( 0 )", "( 0 )", "( 0 )", "( 0 )"}, Labels())
    End Sub

    <Fact>
    Public Sub OverflowLeavesTheLabelsAtTheirLastValues()
        f.txtMetal.Text = "12k"
        f.txtSC.Text = "1"
        Dim last As String() = Labels()
        ' Text too large for the form to compute must leave the previous results in place.
        f.txtSC.Text = "3kkkkkkk"
        Assert.Equal(last, Labels())
    End Sub
End Class
