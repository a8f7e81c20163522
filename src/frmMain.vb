''' <summary>
''' Works out how many small (5000 each) and large (25000 each) cargo ships are needed to carry the
''' metal, crystal and deuterium typed in, and how many are still needed after the ships entered.
''' Every input box's TextChanged handler and the clear-all label call ForceUpdate, which reparses
''' all five boxes and rewrites the four count labels. A checkbox sets whether the window stays on
''' top.
''' </summary>
Public Class frmMain

    Private Sub ForceUpdate()
        ' Any exception, such as a product too large for Long, is swallowed and the labels keep
        ' their last text.
        Try
            ' Val reads the leading number and stops at the first "k", and each "k" multiplies by
            ' 1000 (split parts minus one): "12k" gives 12000, "1kk" gives 1000000, and an empty
            ' box gives 0.
            Dim mTemp() As String = txtMetal.Text.Split("k"c)
            Dim mTotal As Long = Val(txtMetal.Text) * (1000 ^ (mTemp.Length - 1))
            Dim cTemp() As String = txtCrystal.Text.Split("k"c)
            Dim cTotal As Long = Val(txtCrystal.Text) * (1000 ^ (cTemp.Length - 1))
            Dim dTemp() As String = txtDeut.Text.Split("k"c)
            Dim dTotal As Long = Val(txtDeut.Text) * (1000 ^ (dTemp.Length - 1))

            Dim TotalResources As Long = mTotal + cTotal + dTotal

            ' Rounds partial loads up: 12000 gives 2.4, so 3 small ships, or 0.48, so 1 large
            ' ship.
            Dim scNeeded As Long = Math.Ceiling(TotalResources / 5000)
            Dim lcNeeded As Long = Math.Ceiling(TotalResources / 25000)

            lblSC2.Text = "( " & scNeeded.ToString & " )"
            lblLC2.Text = "( " & lcNeeded.ToString & " )"

            Dim scTemp() As String = txtSC.Text.Split("k"c)
            Dim scTotal As Long = Val(txtSC.Text) * (1000 ^ (scTemp.Length - 1))
            Dim lcTemp() As String = txtLC.Text.Split("k"c)
            Dim lcTotal As Long = Val(txtLC.Text) * (1000 ^ (lcTemp.Length - 1))

            ' Subtracts the capacity of the ships already entered, and each count assumes that
            ' ship size alone carries what is left.
            Dim TotalLeft As Long = TotalResources - ((scTotal * 5000) + (lcTotal * 25000))
            Dim scStillNeeded As Long = Math.Ceiling(TotalLeft / 5000)
            Dim lcStillNeeded As Long = Math.Ceiling(TotalLeft / 25000)

            lblSC1.Text = "( " & scStillNeeded.ToString & " )"
            lblLC1.Text = "( " & lcStillNeeded.ToString & " )"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkAlwaysOnTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAlwaysOnTop.CheckedChanged
        Select Case chkAlwaysOnTop.Checked
            Case "true"
                TopMost = True
            Case "false"
                TopMost = False
        End Select
    End Sub

    Private Sub txtMetal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMetal.TextChanged
        ForceUpdate()
    End Sub

    Private Sub txtCrystal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCrystal.TextChanged
        ForceUpdate()
    End Sub

    Private Sub txtDeut_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDeut.TextChanged
        ForceUpdate()
    End Sub

    Private Sub txtSC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSC.TextChanged
        ForceUpdate()
    End Sub

    Private Sub txtLC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLC.TextChanged
        ForceUpdate()
    End Sub

    Private Sub lblClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblClearAll.Click
        ' Each assignment raises TextChanged, which already runs ForceUpdate.
        txtMetal.Text = ""
        txtCrystal.Text = ""
        txtDeut.Text = ""
        txtSC.Text = ""
        txtLC.Text = ""
        ForceUpdate()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
