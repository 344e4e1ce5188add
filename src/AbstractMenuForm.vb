' Serves as a menu form that starts the import, export and cleanup forms and shows only the
' entries the current employee may use. On load it hides the inherited navigator and opens the
' shared connection. If the caption names the data import, it also runs the SQL upgrade, and the
' connection is closed again in every case. Each time the form is activated, the buttons are shown
' or hidden by the employee's rights, and each menu item is enabled to match its button. Every
' button calls its menu item's handler, so there is one path per target form.
Imports IntraSell_Net_Base
Imports IntraSell_DLL

Public Class AbstractMenuForm
    Inherits IntraSell_Net_Base.AbstractForm
    Private Sub AbstractMenuForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.ParentBindingNavigator.Visible = False

            ' The connection is opened only for the load step; the Finally block closes it again
            ' even if Init or the upgrade throws.
            ModuleGlobal.intrasell.Init(IntraSell_DLL.FunctionsDB.GetConnString())

            ' The trailing backslash lets a file name be appended directly to appPath.
            ModuleCommons.appPath = System.IO.Path.GetDirectoryName(Application.ExecutablePath) & "\"
            ' Case-sensitive substring test on the caption, so only a form whose title contains
            ' this exact text runs the upgrade.
            If Text.Contains("Daten Import") Then
                ClassDBUpgrade.ProcessAllSQLFilesStatic()     'Datenbank upgrade
            End If

        Catch ex As Exception
            ' Errors here are only shown to the user, so the form still opens after a failed init
            ' or upgrade.
            MsgBox(ex.Message)
        Finally
            ModuleGlobal.intrasell.CloseConn()
        End Try
    End Sub

    Private Sub RechteSetzen()
        ' Both accounting buttons check the same right, so they always appear or disappear
        ' together.
        ButtonGLS.Visible = ModuleBerechtigungBasis.HasRecht(ModuleGlobals.MitarbeiterID, "Lager")
        ButtonArtikel.Visible = ModuleBerechtigungBasis.HasRecht(ModuleGlobals.MitarbeiterID, "Artikel")
        ButtonKunden.Visible = ModuleBerechtigungBasis.HasRecht(ModuleGlobals.MitarbeiterID, "Kunden")
        ButtonReinigen.Visible = ModuleBerechtigungBasis.HasRecht(ModuleGlobals.MitarbeiterID, "Administrator")
        ButtonNN.Visible = ModuleBerechtigungBasis.HasRecht(ModuleGlobals.MitarbeiterID, "Buchhaltung")
        ButtonBMD.Visible = ModuleBerechtigungBasis.HasRecht(ModuleGlobals.MitarbeiterID, "Buchhaltung")

        ' Visible is read back here, and in WinForms that value also depends on the parent being
        ' shown. Running from Activated means the form is on screen, so it matches what was just
        ' assigned.
        ArtikelToolStripMenuItem1.Enabled = ButtonArtikel.Visible
        KundenToolStripMenuItem1.Enabled = ButtonKunden.Visible
        BMDToolStripMenuItem.Enabled = ButtonBMD.Visible
        ToolStripMenuItemGLS.Enabled = ButtonGLS.Visible
        ToolStripMenuItemNN.Enabled = ButtonNN.Visible
        BereinigenToolStripMenuItem1.Enabled = ButtonReinigen.Visible
    End Sub

    Private Sub BereinigenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BereinigenToolStripMenuItem1.Click
        Try
            ' This uses the default form instance, so repeated clicks reuse one window instead of
            ' opening new copies.
            FormDatenBereinigen.Show()
        Catch
            ' In a bare Catch, Err.Description carries the message of the exception just caught.
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub KundenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KundenToolStripMenuItem1.Click
        Try
            FormImportKunden.Show()
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ArtikelToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ArtikelToolStripMenuItem1.Click
        Try
            FormImportArtikel.Show()
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BMDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BMDToolStripMenuItem.Click
        Try
            FormBMD.Show()
            FormBMD.BringToFront()

        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripMenuItemGLS_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemGLS.Click
        Try
            FormGLS.Show()
            FormGLS.BringToFront()
            ' TopMost keeps this window above all others until something sets it back to False.
            FormGLS.TopMost = True
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub


    Private Sub ToolStripMenuItemNN_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemNN.Click
        Try
            FormNachnahme.Show()
            FormNachnahme.BringToFront()

        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Reacts to the base form's Verlassen event by closing this menu.
    ''' </summary>
    Private Sub AbstractMenuForm_Verlassen() Handles MyBase.Verlassen
        Me.Close()
    End Sub

    Private Sub ButtonArtikel_Click(sender As Object, e As EventArgs) Handles ButtonArtikel.Click
        ' Passing Nothing is enough because the menu handlers never read sender or e.
        ArtikelToolStripMenuItem1_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonKunden_Click(sender As Object, e As EventArgs) Handles ButtonKunden.Click
        KundenToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonNN_Click(sender As Object, e As EventArgs) Handles ButtonNN.Click
        ToolStripMenuItemNN_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonGLS_Click(sender As Object, e As EventArgs) Handles ButtonGLS.Click
        ToolStripMenuItemGLS_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonBMD_Click(sender As Object, e As EventArgs) Handles ButtonBMD.Click
        BMDToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonReinigen_Click(sender As Object, e As EventArgs) Handles ButtonReinigen.Click
        BereinigenToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub AbstractMenuForm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Rights are checked again on every activation, so a change of MitarbeiterID shows when
        ' the user returns to this form.
        RechteSetzen()
    End Sub
End Class
