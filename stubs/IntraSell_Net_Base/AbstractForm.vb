' Replacement for the outside library IntraSell_Net_Base (base form and business functions), which
' can't be had: the base of the program's forms, laid out in code.

Public Class AbstractForm
    Inherits Form

    ''' <summary>
    ''' The close button; the derived forms move it. Its click raises Verlassen.
    ''' </summary>
    Protected Friend WithEvents ButtonSchliessen As Button

    ''' <summary>
    ''' The navigator at the top, which the derived forms bind or hide.
    ''' </summary>
    Public ParentBindingNavigator As BindingNavigator
    Public WithEvents BindingNavigatorSaveItem As ToolStripButton
    Public WithEvents ToolStripButtonEdit As ToolStripButton

    ''' <summary>
    ''' The data of the form, set by the derived forms.
    ''' </summary>
    Public ds As DataSet

    ''' <summary>
    ''' Set by the derived forms while they fill their controls.
    ''' </summary>
    Public Loading As Boolean

    Public Event Verlassen()

    Public Sub New()
        ButtonSchliessen = New Button With {.Name = "ButtonSchliessen", .Text = "Schließen",
                                            .Location = New Point(935, 659), .Size = New Size(75, 23)}
        BindingNavigatorSaveItem = New ToolStripButton("Speichern") With {.Name = "BindingNavigatorSaveItem"}
        ToolStripButtonEdit = New ToolStripButton("Bearbeiten") With {.Name = "ToolStripButtonEdit"}
        ParentBindingNavigator = New BindingNavigator(True) With {.Name = "ParentBindingNavigator", .Dock = DockStyle.Top}
        ParentBindingNavigator.Items.AddRange({BindingNavigatorSaveItem, ToolStripButtonEdit})
        ' No position box: under Mono a ToolStripTextBox of a form still open at exit fails when it
        ' is finalized after the display connection is gone.
        ParentBindingNavigator.PositionItem.Dispose()
        ParentBindingNavigator.PositionItem = Nothing
        Controls.Add(ButtonSchliessen)
        Controls.Add(ParentBindingNavigator)
    End Sub

    Private Sub ButtonSchliessen_Click(sender As Object, e As EventArgs) Handles ButtonSchliessen.Click
        RaiseEvent Verlassen()
    End Sub

End Class
