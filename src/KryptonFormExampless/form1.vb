' Event handlers for a Krypton-styled form let the user switch the application-wide palette and
' the form's border style, and open a modal dialog. Two check sets map their checked index to a
' palette or border style, while menu items set a palette directly. Palette changes go through
' kryptonManager.GlobalPaletteMode, which is shared by all Krypton controls. RecalcNonClient runs
' on both check-set paths so the title bar and border are laid out again.
Imports ComponentFactory.Krypton.Toolkit


Namespace KryptonFormExampless
Partial Public Class form1


    ''' <summary>
    ''' Recalculates the non-client area before switching palettes. The check-set index picks the
    ''' palette; for example, index 1 gives Office2007Black.
    ''' </summary>
    Private Sub kryptonCheckSetPalettes_CheckedButtonChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Update the non-client area for any difference between palettes
        RecalcNonClient()

        ' Select new palette to display
        Select Case kryptonCheckSetPalettes.CheckedIndex
            ' Any index outside 0 to 6, such as -1 when nothing is checked, matches no case and
            ' leaves the palette unchanged.
            Case 0
                kryptonManager.GlobalPaletteMode = PaletteModeManager.ProfessionalSystem
            Case 1
                kryptonManager.GlobalPaletteMode = PaletteModeManager.Office2007Black
            Case 2
                kryptonManager.GlobalPaletteMode = PaletteModeManager.Office2007Silver
            Case 3
                kryptonManager.GlobalPaletteMode = PaletteModeManager.Office2007Blue
            Case 4
                kryptonManager.GlobalPaletteMode = PaletteModeManager.ProfessionalOffice2003
            Case 5
                kryptonManager.GlobalPaletteMode = PaletteModeManager.Office2010Blue
            Case 6
                kryptonManager.GlobalPaletteMode = PaletteModeManager.Office2010Silver
        End Select
    End Sub

    ''' <summary>
    ''' Applies the border style for the checked index, then recalculates the non-client area for
    ''' the new frame.
    ''' </summary>
    Private Sub kryptonCheckSetStyles_CheckedButtonChanged(ByVal sender As Object, ByVal e As EventArgs)
        Select Case kryptonCheckSetStyles.CheckedIndex
            Case 0
                FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Case 1
                FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
            Case 2
                FormBorderStyle = Windows.Forms.FormBorderStyle.SizableToolWindow
            Case 3
                FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
            Case 4
                FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
            Case 5
                FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
            Case 6
                ' Index 6 removes the border entirely. An index outside 0 to 6 keeps the current
                ' style but still triggers the recalculation below.
                FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End Select


        ' This call follows the Select so the recalculation measures the border style just
        ' assigned.
        RecalcNonClient()
    End Sub

    

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These are for runtime only and not in the designer as that code gets 
        ' regenerated all the time by the designer and we ant these settings 
        ' specifically for the examples
        If (KryptonManager.CurrentGlobalPalette Is KryptonManager.PaletteOffice2007Black) Then
            ' Syncs the check set with the palette that was active when the form loaded.
            kryptonCheckSetPalettes.CheckedIndex = 1
        End If

        ' This assignment comes last, so Office2010Silver is the palette in effect once loading
        ' finishes, whatever the check above found.
        kryptonManager.GlobalPaletteMode = PaletteModeManager.Office2010Silver
    End Sub


    ''' <summary>
    ''' Each menu item sets the global palette directly without updating
    ''' kryptonCheckSetPalettes.CheckedIndex, so the check set can show a different palette than the
    ''' one active.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        kryptonManager.GlobalPaletteMode = PaletteModeManager.Office2007Blue

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        kryptonManager.GlobalPaletteMode = PaletteModeManager.Office2007Silver

    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        kryptonManager.GlobalPaletteMode = PaletteModeManager.Office2007Black

    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        kryptonManager.GlobalPaletteMode = PaletteModeManager.ProfessionalOffice2003

    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        kryptonManager.GlobalPaletteMode = PaletteModeManager.Office2010Blue

    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        kryptonManager.GlobalPaletteMode = PaletteModeManager.Office2010Silver

    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ' No check-set index maps to Office2010Black, so this menu item is its only entry point.
        kryptonManager.GlobalPaletteMode = PaletteModeManager.Office2010Black

    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        kryptonManager.GlobalPaletteMode = PaletteModeManager.ProfessionalSystem

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' The Using block disposes the dialog once ShowDialog returns, because a form shown
        ' modally is not disposed when it closes.
        Using form22 As New Paciente
            form22.ShowDialog()
        End Using

    End Sub


End Class
End Namespace
