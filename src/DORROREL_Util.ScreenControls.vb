' Restyles a form's controls into a read-only display, optionally clears them, hides fields
' declared non-visible, and rescales the layout once when MODE_1024 is set. MajCtrlTexte walks the
' control tree recursively and hands each shape container's shapes to MajCtrlShape or
' MajCtrlSimpleShape. FindControl does the depth-first name lookup that the loaders rely on. The
' Charger* loaders take the ifp of the current redevable or contribuable row, decode the memo of
' the matching commune row, and push each described field into the control of the same name
' through ChargerTypeCtrl. The caller's redimFait variable must persist between calls so that
' scaling happens only once.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.PowerPacks
Imports Printing = Microsoft.VisualBasic.PowerPacks.Printing
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Module DORROREL_Util
  ''' <summary>
  ''' When True, the first top-level MajCtrlTexte call made with redimFait False multiplies
  ''' positions, sizes and font sizes by 1.28. For example, a control at Left 100 and Width 50 ends
  ''' at Left 128 and Width 64.
  ''' </summary>
  Public MODE_1024 As Boolean


  ''' <summary>
  ''' When the voie recordset has a current row, copies Libelle, ccovoi and typvoie from frmVoie
  ''' into frm; otherwise it blanks them. The current entity is switched to entiteVoie and its form
  ''' cache is loaded before frmVoie is read. FindControl searches nested containers, and On Error
  ''' Resume Next skips any of the three names that frm lacks.
  ''' </summary>
  Public Sub MajInfoVoie(ByRef frm As Form)
    On Error Resume Next

    With MDIDGI.entiteVoie.lstEnreg
      If Not .EOF Then
        MDIDGI.entite = MDIDGI.entiteVoie
        MDIDGI.ChargerFormCache()
        frmVoie.Hide()
        frm.Show()
        FindControl(frm, "Libelle").Text = frmVoie.Libelle.Text
        FindControl(frm, "ccovoi").Text = frmVoie.ccovoi.Text
        FindControl(frm, "typvoie").Text = frmVoie.typvoie.Text

      Else
        FindControl(frm, "Libelle").Text = ""
        FindControl(frm, "ccovoi").Text = ""
        FindControl(frm, "typvoie").Text = ""

      End If

    End With
  End Sub


  ''' <summary>
  ''' Restyles every control of frm for display and recurses into containers. Fic and Enreg build
  ''' the keys passed to RecupChampNonVisible, and Fic "IR" selects the smaller text box font.
  ''' RAZCtrl clears text, check and radio values. redimFait is ByRef: a top-level call (subCall
  ''' False) sets it True at the end, so a caller reusing the same variable scales only once. Nested
  ''' calls pass subCall True, so the flag stays False until the whole tree has been walked and
  ''' every control gets scaled.
  ''' </summary>
  Public Sub MajCtrlTexte(ByRef frm As System.Windows.Forms.Control, ByRef Fic As String, _
   ByRef Enreg As String, Optional ByRef RAZCtrl As Boolean = False, Optional ByRef redimFait As Boolean = False, Optional ByVal subCall As Boolean = False)
    ' écriture
    Dim C As System.Windows.Forms.Control

    ' Errors are skipped statement by statement, so one property a control does not support never
    ' stops the walk over the remaining controls.
    On Error Resume Next

    If frm Is Nothing Then Exit Sub
    If frm.Controls.Count = 0 Then Exit Sub

    ' -------------------------------------------------------------------
    ' pour chaque controle, rendre les champs texte non modifiables et
    ' rendre visible ou invisible, suivant qu'il appartient ou non a une
    ' rubrique non declaree

    For Each C In frm.Controls
        ' Text boxes stay Enabled but ReadOnly, so their content can still be selected and
        ' scrolled while edits are refused.
        If TypeOf C Is System.Windows.Forms.TextBox Then
            CType(C, System.Windows.Forms.TextBox).ReadOnly = True
            C.Enabled = True
            CType(C, System.Windows.Forms.TextBox).BorderStyle = System.Windows.Forms.BorderStyle.None
            ' Appearance is set late-bound only when reflection finds that member on the control's
            ' runtime type.
            If ObjHasProperty(C, "Appearance") Then
                CObj(C).Appearance = CShort(0)
            End If

            C.BackColor = System.Drawing.ColorTranslator.FromOle(&HCFFCFB)
            C.ForeColor = ColorTranslator.FromOle(&H8000000D)
            C.Font = VB6.FontChangeName(C.Font, "MS Sans Serif")
            C.Font = VB6.FontChangeBold(C.Font, True)
            CType(C, System.Windows.Forms.TextBox).DeselectAll()

            If Fic = "IR" Then
                C.Font = VB6.FontChangeSize(C.Font, 6)
            Else
                C.Font = VB6.FontChangeSize(C.Font, 9)
            End If

            If RAZCtrl = True Then
                C.Text = ""
            End If

        ElseIf TypeOf C Is System.Windows.Forms.CheckBox Then
            ' Once redimFait is True, the background colour of check boxes, radio buttons, group
            ' boxes, shape containers and other controls is left unchanged. Text boxes and panels
            ' are repainted on every pass.
            If Not redimFait Then
                C.BackColor = System.Drawing.ColorTranslator.FromOle(&HCFFCFB)
            End If
            If RAZCtrl = True Then
                CType(C, System.Windows.Forms.CheckBox).Checked = False
            End If
            C.Enabled = False

        ElseIf TypeOf C Is System.Windows.Forms.RadioButton Then
            If Not redimFait Then
                C.BackColor = System.Drawing.ColorTranslator.FromOle(&HCFFCFB)
            End If
            If RAZCtrl = True Then
              If ObjHasProperty(C, "Value") Then
                CObj(C).Value = False
              End If
            End If
            C.Enabled = False

        ElseIf TypeOf C Is System.Windows.Forms.GroupBox Then
            If Not redimFait Then
                C.BackColor = System.Drawing.ColorTranslator.FromOle(&H9AF2FA)
            End If
            C.Enabled = False

        ElseIf TypeOf C Is System.Windows.Forms.Panel Then
            ' Panels are always repainted and recursed into, whatever the value of redimFait.
            C.BackColor = System.Drawing.ColorTranslator.FromOle(&H9AF2FA)
            MajCtrlTexte(C, Fic, Enreg, RAZCtrl, redimFait, True)

        ElseIf TypeOf C Is ShapeContainer Then
            If Not redimFait Then
                C.BackColor = System.Drawing.ColorTranslator.FromOle(&HCFFCFB)
            End If
            Dim Shape As Shape
            ' Shapes are not members of Controls, so each one is handed over separately. A
            ' SimpleShape is moved, resized and recoloured; any other shape only has its X1..Y2
            ' endpoints scaled.
            For Each Shape In CType(C, Microsoft.VisualBasic.PowerPacks.ShapeContainer).Shapes
                If TypeOf Shape Is SimpleShape Then
                    Dim ss As SimpleShape = CType(Shape, SimpleShape)
                    MajCtrlSimpleShape(ss, Fic, Enreg, RAZCtrl, redimFait, True)
                Else
                    MajCtrlShape(Shape, Fic, Enreg, RAZCtrl, redimFait, True)
                End If
            Next
        Else
            ' Any other control is treated as a possible container and recursed into. For a
            ' control with no children, the nested call returns at the Count = 0 check.
            If Not redimFait Then
                C.BackColor = System.Drawing.ColorTranslator.FromOle(&H9AF2FA)
            End If
            MajCtrlTexte(C, Fic, Enreg, RAZCtrl, redimFait, True)

    End If


    'rajout 28/04/06
    ' Panels and the other containers are gone through above; a group box's children are here.
    If TypeOf C Is System.Windows.Forms.GroupBox Then MajCtrlTexte(C, Fic, Enreg, RAZCtrl, redimFait, True)


        ' Gestion des labels associés
        ' en fonction de la visibilité du controle

        ' GARDER CÀ POUR SPECIF SERVICE

        If Not BdService Then
            ' Hiding is done only when BdService is False. The key is Fic + record code + control
            ' name. When Enreg holds two codes separated by "|", both keys are checked and either
            ' one can hide the control. Example: Fic "TH", Enreg "A1|A4" and name "txt" test
            ' "THA1txt" and then "THA4txt". The matching "lbl_" label is looked up only among
            ' frm's direct children.
            Dim ModuleDeRubrique As String
            ' on récupère le nom de la rubrique et le nom du controle
            If InStr(Enreg, "|") > 0 Then
                ModuleDeRubrique = Fic & Mid(Enreg, 1, InStr(Enreg, "|") - 1) & C.Name
                If RecupChampNonVisible(ModuleDeRubrique) Then
                    C.Visible = False
                    If Not frm.Controls.Item("lbl_" & C.Name) Is Nothing Then frm.Controls.Item("lbl_" & C.Name).Visible = False

                End If

                ModuleDeRubrique = Fic & Mid(Enreg, (InStr(Enreg, "|") + 1)) & C.Name
                If RecupChampNonVisible(ModuleDeRubrique) Then
                    C.Visible = False

                    If Not frm.Controls.Item("lbl_" & C.Name) Is Nothing Then frm.Controls.Item("lbl_" & C.Name).Visible = False
                End If
            Else
                ModuleDeRubrique = Fic & Enreg & C.Name
                If RecupChampNonVisible(ModuleDeRubrique) Then

                    C.Visible = False

                    If Not frm.Controls.Item("lbl_" & C.Name) Is Nothing Then frm.Controls.Item("lbl_" & C.Name).Visible = False
                End If
            End If
        End If


        ' Scaling runs after any recursion into C. Its children are therefore scaled in the
        ' container's own coordinates before the container itself grows. Late-bound X/Y, X1..Y2
        ' and FontSize are touched only where reflection finds the member.
        If MODE_1024 And redimFait = False Then
            On Error Resume Next
            C.AutoSize = False
            ' Implicit conversion rounds the product to a whole number on assignment, e.g. Top 33
            ' × 1.28 = 42.24 becomes 42.
            C.Left = C.Left * 1.28
            C.Top = C.Top * 1.28
            If ObjHasProperty(C, "X") Then
                CObj(C).X = CObj(C).X * 1.28
                CObj(C).Y = CObj(C).Y * 1.28
            End If
            C.Width = C.Width * 1.28
            C.Height = C.Height * 1.28
            If ObjHasProperty(C, "FontSize") Then C.Font = VB6.FontChangeSize(C.Font, CObj(C).FontSize * 1.28)
            If ObjHasProperty(C, "X1") Then
                CObj(C).X1 = CObj(C).X1 * 1.28
                CObj(C).X2 = CObj(C).X2 * 1.28
                CObj(C).Y1 = CObj(C).Y1 * 1.28
                CObj(C).Y2 = CObj(C).Y2 * 1.28
            End If
        End If


    Next C

    If Not subCall Then
        redimFait = True
    End If
  End Sub

  ''' <summary>
  ''' Scales the endpoints of a non-simple shape by 1.28 when scaling is due. redimFait is only read
  ''' here; MajCtrlTexte sets it after its whole walk.
  ''' </summary>
  Public Sub MajCtrlShape(ByRef shape As Microsoft.VisualBasic.PowerPacks.Shape, ByRef Fic As String, _
   ByRef Enreg As String, Optional ByRef RAZCtrl As Boolean = False, Optional ByRef redimFait As Boolean = False, Optional ByVal subCall As Boolean = False)
    ' écriture
    If MODE_1024 And redimFait = False Then
      'resize line
      On Error Resume Next
      If ObjHasProperty(shape, "X1") Then
        CObj(shape).X1 = CObj(shape).X1 * 1.28
        CObj(shape).X2 = CObj(shape).X2 * 1.28
        CObj(shape).Y1 = CObj(shape).Y1 * 1.28
        CObj(shape).Y2 = CObj(shape).Y2 * 1.28
      End If
    End If
  End Sub

  ''' <summary>
  ''' Scales a simple shape's bounds by 1.28 when scaling is due, then recolours the shape on every
  ''' call regardless of redimFait.
  ''' </summary>
  Public Sub MajCtrlSimpleShape(ByRef shape As Microsoft.VisualBasic.PowerPacks.SimpleShape, ByRef Fic As String, _
   ByRef Enreg As String, Optional ByRef RAZCtrl As Boolean = False, Optional ByRef redimFait As Boolean = False, Optional ByVal subCall As Boolean = False)
    ' écriture
    If MODE_1024 And redimFait = False Then
      'resize shape
      On Error Resume Next
      shape.Left = shape.Left * 1.28
      shape.Top = shape.Top * 1.28
      If ObjHasProperty(shape, "X") Then
        CObj(shape).X = CObj(shape).X * 1.28
        CObj(shape).Y = CObj(shape).Y * 1.28
      End If
      shape.Width = shape.Width * 1.28
      shape.Height = shape.Height * 1.28
      If ObjHasProperty(shape, "X1") Then
        CObj(shape).X1 = CObj(shape).X1 * 1.28
        CObj(shape).X2 = CObj(shape).X2 * 1.28
        CObj(shape).Y1 = CObj(shape).Y1 * 1.28
        CObj(shape).Y2 = CObj(shape).Y2 * 1.28
      End If
    End If

    shape.BackColor = System.Drawing.ColorTranslator.FromOle(&H9AF2FA)

  End Sub

  ''' <summary>
  ''' Returns the direct child keyed ctrlName if there is one; otherwise it searches each child's
  ''' subtree depth-first and returns the first match. It returns Nothing when frm is Nothing or no
  ''' control has that name.
  ''' </summary>
  Public Function FindControl(ByVal frm As Control, ByVal ctrlName As String) As Control
    If frm Is Nothing Then
      Return Nothing
    End If

    If Not frm.Controls.Item(ctrlName) Is Nothing Then
      Return frm.Controls.Item(ctrlName)
    Else
      For Each ctrl As Control In frm.Controls
        Dim ctrlTemp As Control
        ctrlTemp = FindControl(ctrl, ctrlName)
        If Not ctrlTemp Is Nothing Then
          Return ctrlTemp
        End If
      Next
      Return Nothing
    End If
  End Function

  ''' <summary>
  ''' Uses reflection to look for a public property or field of that name on the runtime type. Any
  ''' exception, such as a Nothing object or an ambiguous property match, gives False.
  ''' </summary>
  Public Function ObjHasProperty(ByVal objectt As Object, ByVal propertyy As String) As Boolean
    Try
      Dim type As System.Type = objectt.GetType()
      Return (type.GetProperty(propertyy) IsNot Nothing OrElse _
              type.GetField(propertyy) IsNot Nothing)
    Catch e As Exception
      Return False
    End Try
  End Function


  ''' <summary>
  ''' Fills frm from the A1 record of the TF commune row whose ifp matches the redevable's current
  ''' row. memoTemp starts with one element, so if no row matches, UBound is 0 and the fill loop
  ''' runs against that default element. Errors before the fill loop jump to pasdeTH and end the sub
  ''' silently.
  ''' </summary>
  Public Sub ChargerTauxTF(ByRef frm As Form)
    Dim ifp As String
    Dim index As Integer
    Dim memoTemp(0) As TypeTbMemo
    On Error GoTo pasdeTH

    ifp = DORROREL_PrendreValeur(MDIDGI.entiteTFRedevable.lstEnreg.Fields("ifp"))
    ' récupérer le tableau de valeurs dans TF
    With MDIDGI.entiteTFCommune.lstEnreg
      ' The commune recordset position is saved here and restored after the full scan, so other
      ' code still sees the same current row.
      Dim pointeur As Integer = .AbsolutePosition
      .MoveFirst()
      While Not .EOF
        ' There is no Exit While, so every matching row is passed in turn to DORROREL_DecoderMemo
        ' with the same memoTemp.
        If DORROREL_PrendreValeur(.Fields("ifp")) = ifp Then
          DORROREL_DecoderMemo(CStr(.Fields.Item("memo").Value), memoTemp)
        End If
        .MoveNext()
      End While
      .AbsolutePosition = pointeur
    End With
    ' ChercherDescription gives the index into the parallel tables TbNomChamps, TbFormatChamps and
    ' TbNatureChamps. Entry index in each table holds the name, format and nature of one field,
    ' matching tbVal(index) of the decoded memo.
    Dim indexComCC As Short = ChercherDescription("A1", "TF")

    Dim indexMemo As Integer = 0
    ' Keeps the last memo entry coded A1; if there is none, indexMemo stays 0.
    For index = 0 To UBound(memoTemp)
      If memoTemp(index).CodeEnreg = "A1" Then
        indexMemo = index
      End If
    Next

    ' remplir les champs avec ces valeurs
    Dim ctrl As System.Windows.Forms.Control
    Dim format_W As String, nat As String
    ' From here on, a missing control or value skips only that one field instead of abandoning the
    ' load.
    On Error Resume Next
    For index = 0 To UBound(TbNomChamps(indexComCC).TbParam)
      ctrl = Nothing
      ctrl = FindControl(frm, TbNomChamps(indexComCC).TbParam(index))
      format_W = TbFormatChamps(indexComCC).TbParam(index)
      nat = TbNatureChamps(indexComCC).TbParam(index)
      ChargerTypeCtrl(ctrl, memoTemp(indexMemo).tbVal(index), nat, format_W, TbNomChamps(indexComCC).CodeEnreg, TbNomChamps(indexComCC).CodeFic)
    Next
    Exit Sub

pasdeTH:
  End Sub

  ''' <summary>
  ''' Same flow as ChargerTauxTF but on the TH entities. memoTemp starts unallocated, so if no
  ''' commune row matches the ifp, UBound raises, control jumps to pasdeTH, and frm is left
  ''' untouched.
  ''' </summary>
  Public Sub ChargerTauxTH(ByRef frm As Form)
    Dim memoTemp() As TypeTbMemo
    On Error GoTo pasdeTH
    Dim ifp As String
    Dim index As Integer

    ifp = DORROREL_PrendreValeur(MDIDGI.entiteTHRedevable.lstEnreg.Fields("ifp"))
    ' récupérer le tableau de valeurs dans TH
    With MDIDGI.entiteTHCommune.lstEnreg
      Dim pointeur As Integer = .AbsolutePosition
      .MoveFirst()
      While Not .EOF
        ' On passe dans toutes les occurences
        If DORROREL_PrendreValeur(.Fields("ifp").Value) = ifp Then
          DORROREL_DecoderMemo(CStr(.Fields("memo").Value), memoTemp)
        End If

        .MoveNext()
      End While
      .AbsolutePosition = pointeur
    End With
    Dim indexComCC As Short = ChercherDescription("A1", "TH")

    Dim indexMemo As Integer = 0
    For index = 0 To UBound(memoTemp)
      If memoTemp(index).CodeEnreg = "A1" Then
        indexMemo = index
      End If
    Next

    ' remplir les champs avec ces valeurs
    Dim ctrl As System.Windows.Forms.Control
    Dim format_W As String, nat As String
    On Error Resume Next
    For index = 0 To UBound(TbNomChamps(indexComCC).TbParam)
      ctrl = Nothing
      ctrl = FindControl(frm, TbNomChamps(indexComCC).TbParam(index))
      format_W = TbFormatChamps(indexComCC).TbParam(index)
      nat = TbNatureChamps(indexComCC).TbParam(index)
      ChargerTypeCtrl(ctrl, memoTemp(indexMemo).tbVal(index), nat, format_W, TbNomChamps(indexComCC).CodeEnreg, TbNomChamps(indexComCC).CodeFic)
    Next
    Exit Sub

pasdeTH:
  End Sub

    ''' <summary>
    ''' Same as ChargerTauxTH but loads record A4 of TH, keeping the last memo entry coded A4.
    ''' </summary>
    Public Sub ChargerInfosTHLV(ByRef frm As Form)
        Dim memoTemp() As TypeTbMemo
        On Error GoTo pasdeTH
        Dim ifp As String
        Dim index As Integer

        ifp = DORROREL_PrendreValeur(MDIDGI.entiteTHRedevable.lstEnreg.Fields("ifp"))
        ' récupérer le tableau de valeurs dans TH
        With MDIDGI.entiteTHCommune.lstEnreg
            Dim pointeur As Integer = .AbsolutePosition
            .MoveFirst()
            While Not .EOF
                ' On passe dans toutes les occurences
                If DORROREL_PrendreValeur(.Fields("ifp").Value) = ifp Then
                    DORROREL_DecoderMemo(CStr(.Fields("memo").Value), memoTemp)
                End If

                .MoveNext()
            End While
            .AbsolutePosition = pointeur
        End With
        Dim indexComCC As Short = ChercherDescription("A4", "TH")

        Dim indexMemo As Integer = 0
        For index = 0 To UBound(memoTemp)
            If memoTemp(index).CodeEnreg = "A4" Then
                indexMemo = index
            End If
        Next

        ' remplir les champs avec ces valeurs
        Dim ctrl As System.Windows.Forms.Control
        Dim format_W As String, nat As String
        On Error Resume Next
        For index = 0 To UBound(TbNomChamps(indexComCC).TbParam)
            ctrl = Nothing
            ctrl = FindControl(frm, TbNomChamps(indexComCC).TbParam(index))
            format_W = TbFormatChamps(indexComCC).TbParam(index)
            nat = TbNatureChamps(indexComCC).TbParam(index)
            ChargerTypeCtrl(ctrl, memoTemp(indexMemo).tbVal(index), nat, format_W, TbNomChamps(indexComCC).CodeEnreg, TbNomChamps(indexComCC).CodeFic)
        Next
        Exit Sub

pasdeTH:
    End Sub

    ''' <summary>
    ''' Runs the form's own privGestionTPCFE method by name. A form without that method raises an
    ''' error, which jumps to Fin, so the call then does nothing.
    ''' </summary>
    Public Sub GestionTPCFE(ByRef frm As Form)
    ' Utilisé lors du chargement de données depuis CFE
    On Error GoTo Fin

    CallByName(frm, "privGestionTPCFE", CallType.Method)
    Exit Sub
Fin:

  End Sub
  ''' <summary>
  ''' Runs privGestionTHLV on frm by name; if the form lacks it, the error jumps to Fin and nothing
  ''' happens.
  ''' </summary>
  Public Sub GestionTHLV(ByRef frm As Form)
    On Error GoTo Fin

    CallByName(frm, "privGestionTHLV", CallType.Method)
    Exit Sub
Fin:

  End Sub

  ''' <summary>
  ''' TP variant of the loaders. It stops at the first commune row with the contribuable's ifp and
  ''' at the first memo entry coded A1, whereas the TF and TH loaders keep scanning.
  ''' </summary>
  Public Sub ChargerTauxTP(ByRef frm As Form)
    Dim memoTemp() As TypeTbMemo
    On Error GoTo pasdeTP
    Dim ifp As String
    Dim index As Integer

    ifp = DORROREL_PrendreValeur(MDIDGI.entiteTPContribuable.lstEnreg.Fields("ifp"))
    ' récupérer le tableau de valeurs dans TP
    With MDIDGI.entiteTPCommune.lstEnreg
      Dim pointeur As Integer = .AbsolutePosition
      .MoveFirst()
      While Not .EOF
        If DORROREL_PrendreValeur(.Fields("ifp").Value) = ifp Then
          DORROREL_DecoderMemo(CStr(.Fields("memo").Value), memoTemp)
          Exit While
        End If

        .MoveNext()
      End While
      .AbsolutePosition = pointeur
    End With
    Dim indexComCC As Short = ChercherDescription("A1", "TP")

    Dim indexMemo As Integer = 0
    For index = 0 To UBound(memoTemp)
      If memoTemp(index).CodeEnreg = "A1" Then
        indexMemo = index
        Exit For
      End If
    Next

    ' remplir les champs avec ces valeurs
    Dim ctrl As System.Windows.Forms.Control
    Dim format_W As String, nat As String
    On Error Resume Next
    For index = 0 To UBound(TbNomChamps(indexComCC).TbParam)
      ctrl = Nothing
      ctrl = FindControl(frm, TbNomChamps(indexComCC).TbParam(index))
      format_W = TbFormatChamps(indexComCC).TbParam(index)
      nat = TbNatureChamps(indexComCC).TbParam(index)
      ChargerTypeCtrl(ctrl, memoTemp(indexMemo).tbVal(index), nat, format_W, TbNomChamps(indexComCC).CodeEnreg, TbNomChamps(indexComCC).CodeFic)
    Next
    Exit Sub

pasdeTP:
    End Sub

  ''' <summary>
  ''' Sets the orientation of a newly created PowerPacks compatibility Printer: landscape when
  ''' Paysage is True, portrait otherwise. Errors while setting it are ignored.
  ''' </summary>
  Public Sub MajModeImprimante(ByRef Paysage As Boolean)
    Dim p As New Printing.Compatibility.VB6.Printer()
    On Error Resume Next
    If Paysage Then
      p.Orientation = Printing.Compatibility.VB6.PrinterObjectConstants.vbPRORLandscape
    Else
      p.Orientation = Printing.Compatibility.VB6.PrinterObjectConstants.vbPRORPortrait
    End If

  End Sub
End Module
