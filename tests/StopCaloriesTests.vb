Imports StopCalories

' Les travaux de la fenêtre principale, frmBase, telle que My.Application la crée.
Public Class StopCaloriesTests

    <Fact>
    Sub Demarrage_EssaiNeuf_TitreActivitesEtResultat()
        NouvelEssai("StopCalories")
        Using frm As frmBase = Demarrer()
            Assert.Equal("StopCalories", frm.Text)
            Assert.Equal(28, frm.cmbSport.Items.Count)
            Assert.Matches("^\d+  KCal$", frm.lblResultat.Text)
        End Using
    End Sub

End Class
