Namespace IntraSell_Net_ImpEx.Tests

    Public Class MenuTests

        <Fact>
        Public Sub HauptfensterRuestetDatenbankAufUndZeigtNurErlaubteJobs()
            StartProgram()
            Exec("DROP TABLE `grArtikel-Lagerbewegung`")
            Exec("DELETE FROM `ofMitarbeiter-Rechte` WHERE MitarbeiterID = 1 AND Recht <> 'Artikel'")
            Try
                OnUi(Sub()
                         Dim menu As New AbstractMenuForm()
                         menu.Show()
                         menu.Activate()
                         For i = 1 To 20
                             Application.DoEvents()
                             Threading.Thread.Sleep(50)
                         Next
                         Assert.True(menu.ButtonArtikel.Visible)
                         Assert.True(menu.ArtikelToolStripMenuItem1.Enabled)
                         Assert.False(menu.ButtonGLS.Visible)
                         Assert.False(menu.ToolStripMenuItemGLS.Enabled)
                         Assert.False(menu.ButtonReinigen.Visible)
                         menu.ButtonArtikel.PerformClick()
                         Assert.True(My.MyProject.Forms.FormImportArtikel.Visible)
                         My.MyProject.Forms.FormImportArtikel.Close()
                         menu.Close()
                     End Sub)
                Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM information_schema.tables WHERE table_schema = DATABASE() AND table_name = 'grartikel-lagerbewegung'"))
            Finally
                Exec("INSERT IGNORE INTO `ofMitarbeiter-Rechte` VALUES (1,'Kunden'),(1,'Buchhaltung'),(1,'Lager'),(1,'Administrator')")
            End Try
        End Sub
    End Class
End Namespace
