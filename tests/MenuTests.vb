Namespace IntraSell_Net_ImpEx.Tests

    Public Class MenuTests

        <Fact>
        Public Sub HauptfensterRuestetDatenbankAufUndZeigtNurErlaubteJobs()
            ' The main window must create the dropped table again, as checked after the form
            ' closes.
            Exec("DROP TABLE `grArtikel-Lagerbewegung`")
            ' Employee 1 keeps only the right Artikel, so the buttons and menu items of other jobs
            ' must be hidden or disabled.
            Exec("DELETE FROM `ofMitarbeiter-Rechte` WHERE MitarbeiterID = 1 AND Recht <> 'Artikel'")
            OnUi(Sub()
                     ' This is a new instance, separate from the program's default main window
                     ' that is checked at the end.
                     Dim menu As New AbstractMenuForm()
                     Try
                         menu.Show()
                         menu.Activate()
                         ' Warte lets the messages queued by Show and Activate run before the
                         ' buttons are checked.
                         Warte()
                         Assert.True(menu.ButtonArtikel.Visible)
                         Assert.True(menu.ArtikelToolStripMenuItem1.Enabled)
                         Assert.False(menu.ButtonGLS.Visible)
                         Assert.False(menu.ToolStripMenuItemGLS.Enabled)
                         Assert.False(menu.ButtonReinigen.Visible)
                         menu.ButtonArtikel.PerformClick()
                         Assert.True(My.MyProject.Forms.FormImportArtikel.Visible)
                         My.MyProject.Forms.FormImportArtikel.Close()
                     Finally
                         ' The program's own main window is activated again after this one closes, and then shows
                         ' every button again for the other tests.
                         Exec("INSERT IGNORE INTO `ofMitarbeiter-Rechte` VALUES (1,'Kunden'),(1,'Buchhaltung'),(1,'Lager'),(1,'Administrator')")
                         menu.Close()
                         Warte()
                     End Try
                 End Sub)
            Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM information_schema.tables WHERE table_schema = DATABASE() AND table_name = 'grartikel-lagerbewegung'"))
            Assert.True(OnUi(Function() My.MyProject.Forms.AbstractMenuForm.ButtonGLS.Visible))
        End Sub

        ''' <summary>
        ''' Twenty rounds of processing queued window messages with 25 ms pauses give the form about
        ''' half a second to handle activation or closing.
        ''' </summary>
        Private Shared Sub Warte()
            For i = 1 To 20
                Application.DoEvents()
                Threading.Thread.Sleep(25)
            Next
        End Sub
    End Class
End Namespace
