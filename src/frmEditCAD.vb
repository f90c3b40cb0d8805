Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
''' <summary>
''' Dialog for choosing which property document to print. The four document buttons sit in Frame1
''' and the three scope buttons sit on the form itself, so each set is its own radio group and one
''' pick in each can be checked at once.
''' </summary>
Friend Class frmEditCAD
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The document buttons are exclusive within Frame1, so at most one of the Ifs below runs. With
    ''' none checked, nothing is printed and the dialog just closes.
    ''' </summary>
    Private Sub cmdEditer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEditer.Click
        ' Any error raised by a print call is skipped and the next statement runs, so the button
        ' is always re-enabled and the dialog always closed.
        On Error Resume Next

        ' The dialog is hidden for the whole print and never shown again, since it closes at the
        ' end.
        Me.Visible = False
        ' Re-enabled before closing; nothing in between leaves early, because errors are resumed.
        Me.cmdEditer.Enabled = False
        'UPGRADE_WARNING: Couldn't resolve default property of object optEdition().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If Me.optEdition(0).Checked = True Then MDIDGI.EditerVueRP(enumSelectionEtat.DA)
        'UPGRADE_WARNING: Couldn't resolve default property of object optEdition().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If Me.optEdition(1).Checked = True Then MDIDGI.EditerVueRP(enumSelectionEtat.FA)
        'UPGRADE_WARNING: Couldn't resolve default property of object optEdition().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If Me.optEdition(2).Checked = True Then
            ' Only reachable when Load has shown this button: BdService is set and
            ' entiteBati.lstEnreg exists.
            MDIDGI.EditerFicheBatiCAD()
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object optEdition().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If Me.optEdition(3).Checked = True Then
            ' The selected search tab wins over the scope buttons. With the premises tab open,
            ' code 3 is printed whatever scope is ticked. Scope codes do not follow button order:
            ' scope 0, 1 and 2 map to codes 3, 2 and 4.
            If MDIDGI.tbRech.SelectedTab Is MDIDGI.TabEntiteBati OrElse Me.LocalParcelle(0).Checked = True Then
                MDIDGI.EditerVueRP(enumSelectionEtat.BA)
            Else
                ' With the parcel tab open, code 2 is printed even if "parcel and its premises" is
                ' ticked.
                If MDIDGI.tbRech.SelectedTab Is MDIDGI.TabEntiteParc OrElse Me.LocalParcelle(1).Checked = True Then
                    MDIDGI.EditerVueRP(enumSelectionEtat.DPC)
                Else
                    ' The parcel tab test here never holds, since the branch above already took
                    ' it. So this is reached only when LocalParcelle(2) is checked. If no tab
                    ' matches and no scope is checked, nothing is printed.
                    If MDIDGI.tbRech.SelectedTab Is MDIDGI.TabEntiteParc OrElse Me.LocalParcelle(2).Checked = True Then
                        MDIDGI.EditerVueRP(enumSelectionEtat.FPC)
                    End If
                End If
            End If
            'UPGRADE_WARNING: Couldn't resolve default property of object optEdition().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Me.optEdition(3).Checked = False
            'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Me.LocalParcelle(0).Checked = False
            'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Me.LocalParcelle(0).Visible = False
            'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Me.LocalParcelle(1).Checked = False
            'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Me.LocalParcelle(1).Visible = False
            'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Me.LocalParcelle(2).Checked = False
            'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Me.LocalParcelle(2).Visible = False
        End If
        ' Runs even after a failed print, because of Resume Next.
        Me.cmdEditer.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without printing.
    ''' </summary>
    Private Sub cmdQuitter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQuitter.Click

        Me.Close()

    End Sub

    Private Sub frmEditCAD_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Replaces the icon loaded from the resources with the main window's icon.
        Me.Icon = MDIDGI.Icon

        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        Me.LocalParcelle(0).Checked = False
        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        Me.LocalParcelle(0).Visible = False
        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        Me.LocalParcelle(1).Checked = False
        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        Me.LocalParcelle(1).Visible = False
        ' The premises description (optEdition(2)) starts hidden from the designer and is shown
        ' only under both of these conditions.
        If BdService Then
            If Not MDIDGI.entiteBati.lstEnreg Is Nothing Then
                'UPGRADE_WARNING: Couldn't resolve default property of object optEdition().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                Me.optEdition(2).Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows and presets the scope buttons to match which records are current when "limited to one
    ''' property" is picked, and clears them for any other document.
    ''' </summary>
    Private Sub optEdition_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles optEdition.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked. Only the newly checked button
        ' acts, so the scope is set once per change. Checked is read late-bound, which Option
        ' Strict Off allows.
        If Not CBool(eventSender.Checked) Then Exit Sub

        ' Index follows the designer's SetIndex order: 0 owner, 1 third party, 2 premises
        ' description, 3 limited to one property.
        Dim Index As Short = optEdition.GetIndex(eventSender)
        Select Case Index
            Case 3
                ' A record list that is not set counts as having no current record. EOF = False
                ' means a current record exists.
                If Not MDIDGI.entiteBati.lstEnreg Is Nothing AndAlso MDIDGI.entiteBati.lstEnreg.EOF = False Then
                    ' With a current premises and a current parcel, all three scopes are shown and
                    ' "current premises" is preselected. With only a premises, that scope is
                    ' checked and kept hidden, so the user gets no choice.
                    If Not MDIDGI.entiteParc.lstEnreg Is Nothing AndAlso MDIDGI.entiteParc.lstEnreg.EOF = False Then
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(0).Checked = True
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(0).Visible = True
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(1).Checked = False
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(1).Visible = True
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(2).Checked = False
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(2).Visible = True
                    Else
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(0).Checked = True
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(0).Visible = False
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(1).Checked = False
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(1).Visible = False
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(2).Checked = False
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(2).Visible = False
                    End If
                Else
                    ' With no current premises but a current parcel, scope buttons are checked and
                    ' hidden with no choice offered. With neither, every scope is cleared, and the
                    ' print then depends only on the selected tab.
                    If Not MDIDGI.entiteParc.lstEnreg Is Nothing AndAlso MDIDGI.entiteParc.lstEnreg.EOF = False Then
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(1).Checked = True
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(1).Visible = False
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(2).Checked = True
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(2).Visible = False
                    Else
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(0).Checked = False
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(0).Visible = False
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(1).Checked = False
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(1).Visible = False
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(2).Checked = False
                        'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                        Me.LocalParcelle(2).Visible = False
                    End If
                End If
            ' Any other document clears and hides all scope buttons, so no earlier scope is
            ' carried into the print.
            Case Else
                'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                Me.LocalParcelle(0).Checked = False
                'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                Me.LocalParcelle(0).Visible = False
                'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                Me.LocalParcelle(1).Checked = False
                'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                Me.LocalParcelle(1).Visible = False
                'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Checked. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                Me.LocalParcelle(2).Checked = False
                'UPGRADE_WARNING: Couldn't resolve default property of object LocalParcelle().Visible. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                Me.LocalParcelle(2).Visible = False
        End Select

    End Sub
End Class
