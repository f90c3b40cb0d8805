' Clears and hides form fields according to the recipient kind held in DestinataireCD, so each
' copy shows only the amounts meant for that recipient. A separate routine looks up a record's
' index in a memo table. privGestionTPCFE runs a series of overlapping If blocks keyed on
' "COMMUNE", "SERVICE", "DEPARTEMENT", "REGION", "AUTRE" and "CGRP", so a field can be cleared by
' more than one block. Controls with numbered names are reached by name through FindControl.
' ChercherTbEntite scans MDIDGI.entiteTHCommune.memo for a record code.
Imports System.Math
Imports System.Drawing.Color
Imports System.Drawing
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmCotisIFER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Total frame, hidden with the other total-block controls for every recipient except SERVICE.
    ''' </summary>
    Public WithEvents cadre_total_ifer As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' Cleared at the end of the DEPARTEMENT/REGION/AUTRE block.
    ''' </summary>
    Public WithEvents bn07aa As System.Windows.Forms.TextBox

#Region "Déclarations de variables"

    Public Sub privGestionTPCFE()
        ' COMMUNE loses morgoep2 here, and again in the later blocks it passes through.
        If (DestinataireCD = "COMMUNE") Then
            morgoep2.Text = ""
        End If

        ' Every recipient other than SERVICE gets the quaterA layout: the two-total frame and its
        ' labels are hidden, and frm_iferquaterA covers the form.
        If (DestinataireCD <> "SERVICE") Then
            ' affichage des données pour un quaterA
            ' on commence d'abord par enlever l'impression du cadre des 2 totaux
            titre_cotisation.Visible = False
            titre_elementsAssiette.Visible = False
            titre_IFER_quaterA.Visible = False
            titre_tarifUnitaire.Visible = False
            lbl_bn10ac.Visible = False
            bn10ac.Visible = False
            lbl_motpgn.Visible = False
            motpgn.Visible = False
            lbl_mctpgz.Visible = False
            mctpgz.Visible = False
            cadre_total_ifer.Visible = False

            ' on construit le bloc quaterA
            frm_iferquaterA.Visible = True
            ' BringToFront plus a size equal to Me.Width and Me.Height puts the panel over every
            ' other control.
            frm_iferquaterA.BringToFront()
            frm_iferquaterA.Top = 0
            frm_iferquaterA.Left = 0
            frm_iferquaterA.Width = Me.Width
            frm_iferquaterA.Height = Me.Height

            lbl_iferquaterA.Visible = True
            ' Offsets are given in twips and converted to pixels. At 15 twips per pixel, 30 twips
            ' gives 2 px.
            lbl_iferquaterA.Top = CInt(Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY(30))
            lbl_iferquaterA.Left = CInt(Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsX(30))
            ' The width is converted to twips, reduced by 30, then converted back. For example, a
            ' 600 px form gives 9000 - 30 = 8970 twips, or 598 px. With the 2 px left offset, the
            ' label reaches the form edge.
            lbl_iferquaterA.Width = CInt(Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsX( _
                Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsX(Me.Width) - 30))
            lbl_iferquaterA.Height = CInt(Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY( _
                Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(Me.Height) - 30))

            lbl_iferquaterA.BringToFront()

            ' At this point only DEPARTEMENT and REGION keep morgoep2.
            If DestinataireCD <> "DEPARTEMENT" And DestinataireCD <> "REGION" Then
                morgoep2.Text = ""
            End If
        End If

        ' These three recipients lose the IFER detail and total fields.
        If DestinataireCD = "DEPARTEMENT" Or DestinataireCD = "REGION" Or DestinataireCD = "AUTRE" Then
            motpte.Text = ""
            mocnd1.Text = ""
            mocud1.Text = ""
            mocne1.Text = ""
            mocue1.Text = ""
            mocnf1.Text = ""
            mocuf1.Text = ""
            quett1.Text = ""
            quett2.Text = ""
            quett3.Text = ""
            mntpt1.Text = ""
            mntpt2.Text = ""
            mntpt3.Text = ""
            mctpte.Text = ""
            mocnte.Text = ""
            mocute.Text = ""

            bn10acp4.Text = ""

            If DestinataireCD <> "REGION" Then
                morgoep2.Text = ""
            End If

            ' This branch is taken only by REGION and AUTRE.
            If DestinataireCD <> "DEPARTEMENT" Then
                mntpey.Text = ""
                motpnu.Text = ""
                mntphp.Text = ""
                queteo.Text = ""
                quethy.Text = ""
                quetnu.Text = ""
                quetcp.Text = ""
                quetch.Text = ""
                txetch.Text = ""
                mntpeo.Text = ""
                mntphy.Text = ""
                mctpey.Text = ""
                modpd1.Text = ""
                mntpnu.Text = ""
                mctpnu.Text = ""
                modpe1.Text = ""
                mntpcp.Text = ""
                mntpch.Text = ""
                mctphp.Text = ""
                modpf1.Text = ""
                daetaa.Text = ""
                bn07d.Text = ""

                ' Any error from a FindControl lookup or a Text assignment is skipped, so the loop
                ' goes on through all 27 indexes of the four name families.
                On Error Resume Next
                For i As Integer = 1 To 27
                    Dim txt As String
                    txt = "cotpsr" & i
                    FindControl(Me, txt).Text = ""
                    txt = "qurpsr" & i
                    FindControl(Me, txt).Text = ""
                    txt = "qutpsr" & i
                    FindControl(Me, txt).Text = ""
                    txt = "mntpsj" & i
                    FindControl(Me, txt).Text = ""
                Next i
                ' Restores normal error raising before the remaining plain assignments.
                On Error GoTo 0

                ' Controles blancs : suppression des champs suivants dans cadre 4
                bn10a.Text = "" '083
                nbtpsn.Text = ""
                txcng2.Text = ""
                qutpg2.Text = ""
                qutpg3.Text = ""
                mntpg3.Text = ""
                qutpg5.Text = ""
                mntpg5.Text = ""
                qutpg6.Text = ""
                mntpg6.Text = ""
                mctpgz.Text = ""
                motpgn.Text = ""
                mntpg2.Text = ""
                modpg2.Text = ""
                modpg3.Text = ""
                modpg5.Text = ""
                modpg6.Text = ""
                bn10aap3.Text = ""
                mntpmr.Text = ""
                bn10aep4.Text = ""
                bn10ab.Text = ""
                bn10aap2.Text = ""
            Else
                ' DEPARTEMENT clears the g2 row of cadre 4 only when modpg2 is empty.
                If DestinataireCD = "DEPARTEMENT" Then
                    ' Controles blancs : suppression des champs suivants dans cadre 4
                    If modpg2.Text = "" Then
                        txcng2.Text = ""
                        qutpg2.Text = ""
                        mntpg2.Text = ""
                    End If
                End If
            End If

            ' Rows 1 and 4 and the mocng/mocug pairs 1 to 6 are cleared for DEPARTEMENT, REGION
            ' and AUTRE alike.
            txcng1.Text = ""
            qutpg1.Text = ""
            mntpg1.Text = ""
            txcng4.Text = ""
            qutpg4.Text = ""
            mntpg4.Text = ""

            mocng1.Text = ""
            mocug1.Text = ""
            mocng2.Text = ""
            mocug2.Text = ""
            mocng3.Text = ""
            mocug3.Text = ""
            mocng4.Text = ""
            mocug4.Text = ""
            mocng5.Text = ""
            mocug5.Text = ""
            mocng6.Text = ""
            mocug6.Text = ""

            ' commun région autres
            If DestinataireCD = "REGION" Or DestinataireCD = "AUTRE" Then
                mctpgz.Text = ""
                motpgn.Text = ""
                bn10ac.Text = ""
                motpgn.Text = ""
                mctpgz.Text = ""
            End If


            ' Within the outer block, only DEPARTEMENT and AUTRE reach this code. This loop clears
            ' nbsn01 to nbsn07 and mntpm1 to mntpm7. It has no On Error Resume Next, so a failed
            ' lookup here raises to the caller.
            If DestinataireCD <> "REGION" Then
                For i As Integer = 1 To 7
                    Dim txt As String
                    txt = "nbsn0" & i
                    FindControl(Me, txt).Text = ""

                    txt = "mntpm" & i
                    FindControl(Me, txt).Text = ""
                Next i

                ' blanchiement des champs par defaut
                mntprp.Text = ""
                mntpmr.Text = ""
                mctpmr.Text = ""
                mntpmr.Text = ""

                nbtpr2.Text = ""
                nbtpr3.Text = ""
                nbtpr4.Text = ""
                mntpr2.Text = ""
                mntpr3.Text = ""
                mntpr4.Text = ""
                motprp.Text = ""
                bn10ah.Text = ""

                morgoep2.Text = ""
                mocnoep2.Text = ""
                quetge.Text = ""
                mntpoep2.Text = ""
                motpoep2.Text = ""
                bn10ae.Text = ""

                If DestinataireCD <> "COMMUNE" Then
                    ' on efface uniquement les champs des cadres de saisie du frm 1
                    quetge.Text = ""
                    mntpoep2.Text = ""
                    motpoep2.Text = ""
                    bn10ae.Text = ""
                End If

                morgoep2.Text = ""

                ' DEPARTEMENT keeps bn10ac, motpgn and mctpgz only when at least one of modpg2,
                ' modpg3, modpg5 or modpg6 holds text.
                If DestinataireCD = "DEPARTEMENT" Then
                    If modpg2.Text <> "" Or modpg3.Text <> "" Or modpg5.Text <> "" Or modpg6.Text <> "" Then

                    Else
                        bn10ac.Text = ""
                        motpgn.Text = ""
                        mctpgz.Text = ""
                    End If
                End If

                bn10ag.Text = "" ' completant le gestion_tpc_ifer
                bn10ab.Text = "" ' completant le gestion_tpc_ifer

                nbtpr4.Text = ""
                mntpr4.Text = ""
                nbtpr6.Text = ""
                mntpr6.Text = ""
            End If

            ' These three are cleared for all three recipients, including REGION.
            mocnfpp2.Text = ""
            mocnoep2.Text = ""
            bn07aa.Text = ""
        End If

        If DestinataireCD = "COMMUNE" Or DestinataireCD = "CGRP" Then
            modpd1.Text = ""
            modpe1.Text = ""
            modpf1.Text = ""
            modpg2.Text = ""

            For i As Integer = 1 To 7
                Dim txt As String
                txt = "nbsn0" & i
                FindControl(Me, txt).Text = ""

                txt = "mntpm" & i
                FindControl(Me, txt).Text = ""
            Next i

            ' blanchiement des champs par defaut
            mntprp.Text = ""
            mntpmr.Text = ""
            mctpmr.Text = ""

            nbtpr2.Text = ""
            nbtpr3.Text = ""
            mntpr2.Text = ""
            mntpr3.Text = ""
            mntpr4.Text = ""
            motprp.Text = ""
            bn10ah.Text = ""
            bn10ag.Text = ""
            modpg2.Text = ""
            modpg3.Text = ""
            modpg5.Text = ""
            modpg6.Text = ""

            nbtpr4.Text = ""
            mntpr4.Text = ""
            nbtpr6.Text = ""
            mntpr6.Text = ""
            morgoep2.Text = ""
        End If

        ' correction chaine espace, ie champ non rempli
        If quetcp.Text = "" Then
            daetaa1.Text = "" ' idem saisie
        Else
            daetaa1.Text = daetaa.Text
        End If
    End Sub

    ''' <summary>
    ''' Linear search that returns the index of the first memo entry whose CodeEnreg equals Cenr, or
    ''' -1. The Trouve flag is needed because a loop that finds nothing still leaves Cpt at UBound +
    ''' 1. For example, with codes "A" and "B" and Cenr "B", Exit For leaves Cpt at 1, so the
    ''' function returns 1. Any runtime error, such as UBound on an unallocated array, jumps to
    ''' Erreur and also yields -1. Cenr is read but never assigned.
    ''' </summary>
    Private Function ChercherTbEntite(ByRef Cenr As String) As Short
        Dim Cpt As Short

        On Error GoTo Erreur

        Dim Trouve As Boolean
        Dim LastTbEntite() As TypeTbMemo
        ' The scan runs over the array returned by CopyArray. The Short return type and counter
        ' limit usable indexes to 32767.
        LastTbEntite = Microsoft.VisualBasic.Compatibility.VB6.CopyArray(MDIDGI.entiteTHCommune.memo)
        Trouve = False
        For Cpt = 0 To UBound(LastTbEntite)
            If LastTbEntite(Cpt).CodeEnreg = Cenr Then
                Trouve = True
                Exit For
            End If
        Next Cpt

        If Trouve = True Then ChercherTbEntite = Cpt Else ChercherTbEntite = -1
        Exit Function
Erreur:
        ChercherTbEntite = -1

    End Function
#End Region

End Class
