' Spreads a semicolon-separated value typed in each input control ending in C1 across the sibling
' controls C1 to C5 that share its name prefix. Empty fields are cleared and shown in bold, and
' filled ones in normal weight. Controls are reached late-bound by name through frm.Controls, so
' the form must have all five names for each prefix.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports Microsoft.Win32
Imports VB = Microsoft.VisualBasic

Partial Module DORROREL_Util

    ''' <summary>
    ''' Returns True when every control was processed, or False as soon as any step raises an error.
    ''' </summary>
    Public Function PostTraitementIR(ByRef frm As Object) As Boolean
        On Error GoTo erreur
        '10/05/2007 'correction du décalage de la première case lors du report
        Dim iCtrl As Short, j As Short
        Dim sVal() As String

        For iCtrl = 0 To frm.Controls.Count - 1 'tous les contrôles
            ' Only the first box of each row drives the split, and it writes over itself and the
            ' four boxes that follow it.
            If Right(frm.Controls(iCtrl).Name, 2) = "C1" Then 'un contrôle de type saisie
                If frm.Controls(iCtrl).Text <> "" Then 'un contrôle avec du texte
                    sVal = Split(frm.Controls(iCtrl).Text, ";") 'éclaté
                    'le premier terme peut être vide!!!
                    If UBound(sVal) > 0 Then
                        ' The text must split into at least five pieces. With only two to four
                        ' pieces, sVal(j) raises an error and the function returns False.
                        For j = 0 To 4
                            If sVal(j) = "" Then
                                If UBound(sVal) > 0 Then
                                    ' The target name is the C1 name minus its last two
                                    ' characters, plus C and j+1. For example, txtL3C1 with j=2
                                    ' gives txtL3C3.
                                    frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Text = "" 'on efface la saisie de l'écran
                                End If
                                frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Font = VB6.FontChangeName(frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Font, "Arial") 'pour voir si on rentre dans la boucle
                                frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Font = VB6.FontChangeSize(frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Font, 8)
                                frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Font = VB6.FontChangeBold(frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Font, True)
                            Else
                                ' For example, with A;;B;C;D the box C1 gets A, C2 is cleared and
                                ' bolded, and C3 to C5 get B, C and D.
                                frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Text = sVal(j)
                                frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Font = VB6.FontChangeName(frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Font, "Arial") 'pour voir si on rentre dans la boucle
                                frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Font = VB6.FontChangeSize(frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Font, 8)
                                frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Font = VB6.FontChangeBold(frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Font, False)
                            End If
                        Next j
                    Else ' only one item
                        ' Text with no semicolon leaves a single piece, and only the C1 box itself
                        ' is cleared.
                        j = 0
                        frm.Controls(Mid(frm.Controls(iCtrl).Name, 1, Len(frm.Controls(iCtrl).Name) - 2) & "C" & j + 1).Text = "" 'on efface la saisie de l'écran
                    End If

                    ' By this point the C1 text has already been replaced by the first piece, or
                    ' cleared, so this test reads that result. The euro sign goes on the C5 box
                    ' named from the next control's prefix, which depends on the order of the
                    ' controls.
                    If UCase(Left(frm.Controls(iCtrl).Text, 11)) = "COMPTE TENU" Then
                        frm.Controls(Mid(frm.Controls(iCtrl + 1).Name, 1, Len(frm.Controls(iCtrl + 1).Name) - 2) & "C5").Text = frm.Controls(Mid(frm.Controls(iCtrl + 1).Name, 1, Len(frm.Controls(iCtrl + 1).Name) - 2) & "C5").Text & " €"
                    End If
                End If
            End If

        Next iCtrl

        ' When both flags are set, the form height is doubled once per call.
        If MODE_1024 And frm.redimFait Then
            frm.Height = frm.Height * 2
        End If


        Return True

erreur:
        Return False

    End Function


End Module
