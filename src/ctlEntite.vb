' A navigator tile for one entity: a title button, the current record's text, and left and right
' buttons that step through that entity's records. A control with an empty Pere reads its records
' from a DAO recordset. A control whose Pere names another control reads them from the memo array
' that its parent hands down. Each record change runs MajEnreg, which refreshes the display,
' decodes or slices the memo, pushes it to the child controls through their memo setter (so the
' refresh cascades down the tree), and can reload sibling recordsets. Clicking a record marks it
' as the one in progress, asks the parent form to load the matching screen, and updates visibility
' and highlight across every entity listed by the form's navigator.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

<System.Runtime.InteropServices.ProgId("ctlEntite_NET.ctlEntite")>
Public Class ctlEntite
    Inherits System.Windows.Forms.UserControl
    Implements System.ComponentModel.ISupportInitialize


    ''' <summary>
    ''' Parent form, resolved lazily from ParentForm by MajEnreg, RecupNbEntite, MajFreres and
    ''' Validated; methods that call it directly (click handlers, FindCtlEntite) rely on one of
    ''' those having run first.
    ''' </summary>
    Private ParentMDIDGI As MDIDGI

    ''' <summary>
    ''' Pairs a record code with an array of its string values.
    ''' </summary>
    Public Structure Ctl_TypeTbMemo
        Dim CodeEnreg As String
        Dim tbval() As String
    End Structure

    'Default Property Values:
    Const m_def_Titre = ""
    Const m_def_AfficheTitre = True
    Const m_def_EtatOuvert = False
    Const m_def_EnCours = False
    Const m_def_Pere = ""
    Const m_def_Ecran = ""
    Const m_def_Sep = ""
    Const m_def_NomColIdent = ""
    Const m_def_NomColAffiche = ""
    Const m_def_CENR = ""
    Const m_def_ColBtn = &H8000000F 'VB_Button_Face
    Const m_def_TypeCD = ""
    Const m_def_TypeFic = ""
    Const m_def_Titrelst = ""
    Private m_def_Memo() As TypeTbMemo
    Private m_colorSave As System.Drawing.Color

    'Property Variables:
    Dim m_Titre As String
    Dim m_AfficheTitre As Boolean
    Dim m_EtatOuvert As Boolean
    Dim m_EnCours As Boolean
    Dim m_Pere As String
    Dim m_Ecran As String
    Dim m_Sep As String
    ''' <summary>
    ''' Record source in top-level mode only; it is closed and replaced whenever lstEnreg is
    ''' assigned.
    ''' </summary>
    Dim m_lstEnreg As DAO.Recordset
    Dim m_NomColIdent As String
    Dim m_NomColAffiche As String
    ''' <summary>
    ''' Number of records: recordset rows in top-level mode, or memo entries matching CodeEnreg in
    ''' child mode.
    ''' </summary>
    Dim m_NbEnreg As Integer
    Dim m_CENR As String
    Dim m_ColBtn As Object
    ''' <summary>
    ''' Flat list of memo entries. In child mode the entries whose CodeEnreg matches this control
    ''' are its records, and the entries between one match and the next belong to that record's own
    ''' children.
    ''' </summary>
    Dim m_Memo() As TypeTbMemo
    Dim m_TypeCD As String
    Dim m_TypeFic As String
    Dim m_Titrelst As String

    'Variables Privees
    Dim m_NumEnreg As Integer
    'ma variable calculee pour initialise les producriété text pour appel récursif à mise juuor
    Dim IdentCourant As String
    ''' <summary>
    ''' Display text of the current record; IdentCourant holds its identifier as alternating
    ''' column|value pairs, which MajFreres splits on "|".
    ''' </summary>
    Dim AfficheCourant As String
    ''' <summary>
    ''' When False, a click on the record text opens the screen without claiming the in-progress
    ''' highlight; AfficheNonCourant clears it only for the length of one call.
    ''' </summary>
    Dim Affiche As Boolean


    'EVENTS
    Public Event TitreAfficheChange()
    Public Event MemoChange()
    Public Event SeparateurChange()
    Public Event TypeCDChange()
    Public Event ColBtnChange()
    Public Event PereChange()
    Public Event LstEnregChange()
    Public Event CodeEnregChange()
    Public Event EcranAppeleChange()
    Public Event ColIdentChange()
    Public Event EtatOuvertChange()
    Public Event EnCoursChange()
    Public Event ColAfficheChange()
    Public Event TitreChange()
    Public Event TypeFicChange()
    Public Event TitrelstChange()
    ''' <summary>
    ''' Raised at the end of the lstEnreg setter and handled by this control itself to run MajEnreg.
    ''' </summary>
    Public Event EvtMajEnreg()


    ''' <summary>
    ''' Steps to the next record, then opens it; GesNavigation only enables this button while
    ''' m_NumEnreg &lt; m_NbEnreg.
    ''' </summary>
    Private Sub CmdDroite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDroite.Click
        'Focus droit
        If m_Pere = "" Then
            If Not m_lstEnreg Is Nothing Then
                ' From position 0 (nothing shown yet), the first click lands on record 1 without
                ' moving the cursor, because the cursor already sits on the first row.
                If Not m_lstEnreg.EOF Then
                    'on avance d'un enreg et on teste si c'esytle dernier
                    If m_NumEnreg > 0 Then m_lstEnreg.MoveNext()
                    m_NumEnreg += 1
                    MajEnreg()
                End If
            End If
        Else
            ' In child mode there is no cursor; MajEnreg finds the m_NumEnreg-th matching memo
            ' entry itself.
            m_NumEnreg += 1
            MajEnreg()
        End If
        ' Opening the tile and calling the click handler makes the new record the one in progress
        ' and loads its screen.
        EtatOuvert = True
        txtEntiteCourante_Click(txtEntiteCourante, New System.EventArgs())

    End Sub

    ''' <summary>
    ''' With several records the parent form shows them as a grid; with one or none the screen opens
    ''' directly.
    ''' </summary>
    Private Sub CmdEntite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEntite.Click
        'ON charge la grille si elle Ã  été créée
        If m_NbEnreg > 1 Then
            ParentMDIDGI.ChargerGrille(Me)
        Else 'sinon on ouvre le screen
            txtEntiteCourante_Click(txtEntiteCourante, New System.EventArgs())
        End If

    End Sub

    ''' <summary>
    ''' Steps to the previous record; in top-level mode it stops at record 1, so the cursor never
    ''' moves before the first row.
    ''' </summary>
    Private Sub CmdGauche_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGauche.Click
        If m_Pere = "" Then
            'Focus Gauche
            If Not m_lstEnreg Is Nothing Then
                If m_NumEnreg > 1 Then
                    m_lstEnreg.MovePrevious()
                    m_NumEnreg -= 1
                    MajEnreg()
                End If
            End If
        Else
            ' Child mode has no guard here and relies on GesNavigation disabling the button at
            ' record 1.
            m_NumEnreg -= 1
            MajEnreg()
        End If

        EtatOuvert = True
        txtEntiteCourante_Click(txtEntiteCourante, New System.EventArgs())

    End Sub


    ''' <summary>
    ''' Marks this entity as in progress, propagates that across the navigator, then asks the parent
    ''' form to load the screen named by EcranAppele.
    ''' </summary>
    Private Sub txtEntiteCourante_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEntiteCourante.Click
        Dim Retour As Boolean
        Dim F As Integer
        Dim G As Integer
        ' The EnCours setter recolours the text box, and MajEnCours then clears EnCours on the
        ' other entities and shows or hides this entity's children.
        If Affiche = True Then
            Me.EnCours = True
        End If
        Me.MajEnCours()
        If Me.Pere = "" Then
            ' Top-level records pass index 0; the screen works from the recordset's current row.
            Retour = ParentMDIDGI.ChargeEcran(m_Ecran, 0)
        Else
            ' F first counts matching entries and is then reused as the array index of the match.
            ' Example: CodeEnreg "AB|x", memo codes AB, C, AB, C and m_NumEnreg 2 give matches at
            ' 0 and 2, so ChargeEcran receives 2.
            F = 0
            For G = 0 To UBound(m_Memo)
                If m_Memo(G).CodeEnreg = m_CENR OrElse (InStr(m_CENR, "|") > 0 AndAlso m_Memo(G).CodeEnreg = Strings.Left(m_CENR, IIf(InStr(m_CENR, "|") > 0, InStr(m_CENR, "|") - 1, 0))) Then
                    F += 1
                    If F = m_NumEnreg Then
                        F = G : Exit For
                    End If
                End If
            Next
            Retour = ParentMDIDGI.ChargeEcran(m_Ecran, F)
        End If


    End Sub

    '#########################################################################################################################################################
    '#########################################################################################################################################################
    'DEBUT DES PROPRIETES
    '#########################################################################################################################################################
    '#########################################################################################################################################################
    Public Property Titrelst() As String
        Get
            ' Nothing is returned as an empty string so that comparisons with "" behave; TypeFic,
            ' TypeCD, CodeEnreg, ColAffiche and ColIdent follow the same rule.
            If m_Titrelst Is Nothing Then
                Titrelst = ""
            Else
                Titrelst = m_Titrelst
            End If
        End Get
        Set(ByVal New_Titrelst As String)
            m_Titrelst = New_Titrelst
            RaiseEvent TitrelstChange()
        End Set
    End Property
    Public Property TypeFic() As String
        Get
            If m_TypeFic Is Nothing Then
                TypeFic = ""
            Else
                TypeFic = m_TypeFic
            End If
        End Get
        Set(ByVal New_TypeFic As String)
            m_TypeFic = New_TypeFic
            RaiseEvent TypeFicChange()
        End Set
    End Property
    Public Property TypeCD() As String
        Get
            If m_TypeCD Is Nothing Then
                TypeCD = ""
            Else
                TypeCD = m_TypeCD
            End If
        End Get
        Set(ByVal New_TypeCD As String)
            m_TypeCD = New_TypeCD
            RaiseEvent TypeCDChange()
        End Set
    End Property
    Public Property CodeEnreg() As String
        Get
            If m_CENR Is Nothing Then
                CodeEnreg = ""
            Else
                CodeEnreg = m_CENR
            End If
        End Get
        Set(ByVal New_CodeEnreg As String)
            ' Only stores the value and raises the event; the memo is not filtered again until
            ' memo is next assigned.
            m_CENR = New_CodeEnreg
            RaiseEvent CodeEnregChange()
        End Set
    End Property

    Public Property ColAffiche() As String
        Get
            If m_NomColAffiche Is Nothing Then
                ColAffiche = ""
            Else
                ColAffiche = m_NomColAffiche
            End If
        End Get
        Set(ByVal New_ColAffiche As String)
            m_NomColAffiche = New_ColAffiche
            RaiseEvent ColAfficheChange()
        End Set
    End Property

    Public Property ColIdent() As String
        Get
            If m_NomColIdent Is Nothing Then
                ColIdent = ""
            Else
                ColIdent = m_NomColIdent
            End If
        End Get
        Set(ByVal New_ColIdent As String)
            m_NomColIdent = New_ColIdent
            RaiseEvent ColIdentChange()
        End Set
    End Property
    Public Property memo() As TypeTbMemo()
        Get
            memo = CopyArray(m_Memo)
        End Get
        Set(ByVal Value() As TypeTbMemo)
            ' Errors during the copy or the refresh are skipped, and execution continues with the
            ' next statement.
            On Error Resume Next
            m_Memo = CopyArray(Value)
            RaiseEvent MemoChange()
            ' A new memo resets the count and position and shows the first matching entry, which
            ' in turn passes a slice of the memo on to this control's children.
            InitEnregMemo()
        End Set
    End Property
    Public Property lstEnreg() As DAO.Recordset
        Get
            lstEnreg = m_lstEnreg
        End Get
        Set(ByVal Value As DAO.Recordset)
            ' Any failure in this setter jumps to LocParent and leaves the property silently, for
            ' example when the control is not yet placed on a form.
            On Error GoTo LocParent

            ' A control whose Name still equals its type name only drops its recordset and does
            ' nothing else.
            If Me.Name = Me.GetType.Name Then
                'case aprÃ¨s suppression d'un user control
                m_lstEnreg = Nothing
                Exit Property
            End If
            On Error Resume Next
            ' Closing the previous recordset may fail if it is already closed; Resume Next lets
            ' the assignment proceed anyway.
            If Not m_lstEnreg Is Nothing Then

                m_lstEnreg.Close()
            End If

            On Error GoTo LocParent
            m_lstEnreg = Value
            RaiseEvent LstEnregChange()
            ' Counters and current values are reset before counting, so an empty or Nothing
            ' recordset leaves position 0 of 0.
            m_NbEnreg = 0
            m_NumEnreg = 0
            IdentCourant = ""
            AfficheCourant = ""
            If Not m_lstEnreg Is Nothing Then
                ' CompteEnreg walks the cursor to EOF, which is why MoveFirst is needed below
                ' before record 1 is shown.
                m_NbEnreg = CompteEnreg()
            Else
                m_Memo = New TypeTbMemo(0) {}
                cmdEntite.Text = Titre
                txtEntiteCourante.Text = ""
                EtatOuvert = False

            End If
            'ON affiche le 1er enreg s'il y en a
            If m_NbEnreg > 0 Then
                m_NumEnreg = 1
                m_lstEnreg.MoveFirst()
                EtatOuvert = True
            Else
                ' With no records, the memo becomes a single empty entry and the tile collapses to
                ' its title.
                m_Memo = New TypeTbMemo(0) {}
                cmdEntite.Text = Titre
                txtEntiteCourante.Text = ""
                EtatOuvert = False
            End If
            ' Triggers MajEnreg through the control's own event handler, so the first row is
            ' displayed and its memo is sent to the children.
            RaiseEvent EvtMajEnreg()
            Exit Property
LocParent:
            'si l'erreur provient d'une create l'object n'est pas encore parent d'un form
            'arrive apres ctlentite.cls->UserControl_InitProperty-> m_lstEnreg = Nothing
        End Set
    End Property
    Public Property Separateur() As String
        Get
            Separateur = m_Sep
        End Get
        Set(ByVal New_Sep As String)
            m_Sep = New_Sep
            RaiseEvent SeparateurChange()
        End Set
    End Property

    Public Property ColBtn() As String
        Get
            ColBtn = m_ColBtn
        End Get
        Set(ByVal New_ColBtn As String)
            m_ColBtn = New_ColBtn
            MajCouleurBtn()
            RaiseEvent ColBtnChange()
        End Set
    End Property
    Public Property EcranAppele() As String
        Get
            EcranAppele = m_Ecran
        End Get
        Set(ByVal New_Ecran As String)
            m_Ecran = New_Ecran
            RaiseEvent EcranAppeleChange()
        End Set
    End Property
    Public Property Pere() As String
        Get
            Pere = m_Pere
        End Get
        Set(ByVal New_Pere As String)
            ' Empty means top-level recordset mode. Otherwise it must equal the parent control's
            ' Name, because MajEntiteFils and MajEnCours match children on Pere = Me.Name.
            m_Pere = New_Pere
            RaiseEvent PereChange()
        End Set
    End Property
    ''' <summary>
    ''' Setting this recolours the record text through MajCouleur; MajEnCours is what keeps only one
    ''' entity in progress.
    ''' </summary>
    Public Property EnCours() As Boolean
        Get
            EnCours = m_EnCours
        End Get
        Set(ByVal New_EnCours As Boolean)
            m_EnCours = New_EnCours
            RaiseEvent EnCoursChange()
            MajCouleur()
        End Set
    End Property
    ''' <summary>
    ''' Setting this resizes the tile through ChangeEtat: open shows the record text, closed shows
    ''' the title button only.
    ''' </summary>
    Public Property EtatOuvert() As Boolean
        'Propriete Publique
        Get
            EtatOuvert = m_EtatOuvert
        End Get
        Set(ByVal New_EtatOuvert As Boolean)
            m_EtatOuvert = New_EtatOuvert
            RaiseEvent EtatOuvertChange()
            ChangeEtat()
        End Set
    End Property

    Public Property Titre() As String
        Get
            Titre = m_Titre
        End Get
        Set(ByVal New_Titre As String)
            m_Titre = New_Titre
            RaiseEvent TitreChange()
            AfficheTitre()
        End Set
    End Property

    ''' <summary>
    ''' Read only in child mode, where it prefixes the record text and tooltip with Titre.
    ''' </summary>
    Public Property TitreAffiche() As Boolean
        Get
            TitreAffiche = m_AfficheTitre
        End Get
        Set(ByVal New_AfficheTitre As Boolean)
            m_AfficheTitre = New_AfficheTitre
            RaiseEvent TitreAfficheChange()
        End Set
    End Property
    '#########################################################################################################################################################
    '#########################################################################################################################################################
    'FIN DES PROPRIETES
    '#########################################################################################################################################################
    '#########################################################################################################################################################


    Private Sub UserControl_InitProperties()
        'Case d'un ajout sur le form 
        '-> Call ctlEntite.Init -> UserControl_InitProperties
        'on appelle ensuite ctlEntite.UserControl_ReadProperties 
        On Error Resume Next


        ' Loads the design-time defaults; errors are skipped under Resume Next.
        m_Titre = m_def_Titre
        m_AfficheTitre = m_def_AfficheTitre
        m_EtatOuvert = m_def_EtatOuvert
        m_EnCours = m_def_EnCours
        m_Pere = m_def_Pere
        m_Ecran = m_def_Ecran
        m_ColBtn = m_def_ColBtn
        m_Sep = m_def_Sep
        m_NomColIdent = m_def_NomColIdent
        m_NomColAffiche = m_def_NomColAffiche
        m_lstEnreg = Nothing
        m_CENR = m_def_CENR
        m_TypeCD = m_def_TypeCD
        m_TypeFic = m_def_TypeFic
        m_Titrelst = m_def_Titrelst
        m_Memo = VB6.CopyArray(m_def_Memo)
        Affiche = True
        ' Defaults leave no records, so every navigation control ends up disabled.
        GesNavigation()
        Exit Sub
Err_Handle:

        MsgBox("UserControl_InitProperties " & Err.Number & " " & Err.Description)

    End Sub


    ''' <summary>
    ''' The control always takes the size of pctEntite, which ChangeEtat sets.
    ''' </summary>
    Private Sub ctlEntite_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
        On Error Resume Next
        'Redimensionne le controle

        pctEntite.top = 0
        Me.height = pctEntite.height
        Me.width = pctEntite.width

        Exit Sub
Err_Handle:
        MsgBox("UserControl_Resize " & Err.Number & " " & Err.Description)

    End Sub


    Private Sub AfficheTitre()
        On Error Resume Next
        'Afficher le titre de la classe
        cmdEntite.Text = m_Titre
    End Sub


    ''' <summary>
    ''' Closed height is the title button plus 2, which keeps the record text box out of view; the
    ''' explicit resize call then applies the new height to the control.
    ''' </summary>
    Private Sub ChangeEtat()
        On Error Resume Next
        'on affiche l'enreg courant ou non
        If m_EtatOuvert Then
            pctEntite.Height = cmdEntite.Height + txtEntiteCourante.Height
        Else
            pctEntite.Height = cmdEntite.Height + 2
        End If
        ctlEntite_Resize(Me, New System.EventArgs())
    End Sub
    ''' <summary>
    ''' The in-progress record gets a border and a fixed highlight colour; otherwise it blends into
    ''' the button colour from ColBtn.
    ''' </summary>
    Private Sub MajCouleur()
        If m_EnCours Then
            txtEntiteCourante.BorderStyle = BorderStyle.FixedSingle
            txtEntiteCourante.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FFFF)
        Else
            txtEntiteCourante.BorderStyle = BorderStyle.None
            txtEntiteCourante.BackColor = System.Drawing.ColorTranslator.FromOle(m_ColBtn)
        End If
    End Sub
    ''' <summary>
    ''' Counts from the cursor's current position to EOF and leaves the cursor at EOF; callers must
    ''' reposition it afterwards.
    ''' </summary>
    Private Function CompteEnreg() As Integer
        'Bon on compte
        CompteEnreg = 0
        If Not m_lstEnreg Is Nothing Then
            Do Until m_lstEnreg.EOF
                CompteEnreg += 1
                m_lstEnreg.MoveNext()
            Loop
        End If
    End Function

    ''' <summary>
    ''' Builds the memo slice that belongs to the current record and assigns it to every listed
    ''' control whose Pere is this control's Name; any exception is swallowed.
    ''' </summary>
    Private Sub MajEntiteFils()
        Try
            Dim Fr As ctlEntite
            Dim F As Integer
            Dim G As Integer
            Dim tb() As TypeTbMemo
            Dim EntiteFils As Integer
            Dim NbEntite As Integer
            Dim TDebug() As String

            ' A top-level control passes down its whole decoded memo.
            If Me.Pere = "" Then
                tb = VB6.CopyArray(m_Memo)
            Else

                'Tomber sur le top liste en memo

                EntiteFils = 0
                ' Finds the array index of the m_NumEnreg-th matching entry, using the same
                ' matching rule as the click handler.
                F = 0
                For G = 0 To UBound(m_Memo)
                    If m_Memo(G).CodeEnreg = m_CENR OrElse (InStr(m_CENR, "|") > 0 And m_Memo(G).CodeEnreg = Strings.Left(m_CENR, IIf(InStr(m_CENR, "|") > 0, InStr(m_CENR, "|") - 1, 0))) Then
                        F += 1
                        If F = m_NumEnreg Then
                            F = G : Exit For
                        End If
                    End If
                Next


                'happ ses fÅı¥ës
                For G = F + 1 To UBound(m_Memo)
                    ' The slice ends at the next entry that matches this control's own code, that
                    ' is, at the next sibling record.
                    If m_Memo(G).CodeEnreg = m_CENR OrElse (InStr(m_CENR, "|") > 0 And m_Memo(G).CodeEnreg = Strings.Left(m_CENR, IIf(InStr(m_CENR, "|") > 0, InStr(m_CENR, "|") - 1, 0))) Then
                        Exit For
                    End If

                    ' Each kept entry is copied into tb, so the children receive their own array
                    ' rather than slices of m_Memo.
                    ReDim Preserve tb(EntiteFils + 1)
                    tb(EntiteFils).CodeEnreg = m_Memo(G).CodeEnreg
                    tb(EntiteFils).tbVal = VB6.CopyArray(m_Memo(G).tbVal)
                    EntiteFils += 1

                Next
            End If

            'on la passe a ses FrÅı¥ës
            NbEntite = RecupNbEntite()
            ' Entity names come from the parent form's navigator list.
            If NbEntite > 0 Then
                TDebug = VB6.CopyArray(ParentMDIDGI.Navigateur.LstEntite)
            End If
            For F = 0 To NbEntite - 1
                ' A child is looked up on the form first, then inside pctNavig.
                Fr = FindControl(ParentMDIDGI, TDebug(F))
                If Fr Is Nothing Then Fr = FindControl(ParentMDIDGI.pctNavig, TDebug(F))
                If Not (Fr Is Nothing) Then
                    ' Assigning memo runs the child's InitEnregMemo, which repeats this whole pass
                    ' one level further down.
                    If Fr.Pere = Me.Name Then
                        Fr.memo = VB6.CopyArray(tb)
                    End If
                ElseIf Fr Is Nothing Then
                    'Erreur nom de frÅı¥e
                End If
            Next

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Counts the memo entries that match CodeEnreg either exactly or by the part before its first
    ''' "|" (for example, "AB|x" also matches "AB"), then shows the first match or collapses the
    ''' tile.
    ''' </summary>
    Private Sub InitEnregMemo()
        ' InitEnregMemo

        m_NbEnreg = 0
        cmdEntite.Text = Titre

        txtEntiteCourante.Text = ""
        ToolTip1.SetToolTip(txtEntiteCourante, "")
        If Not m_Memo Is Nothing Then
            Dim F As Integer
            For F = 0 To UBound(m_Memo)
                If m_Memo(F).CodeEnreg = m_CENR OrElse (InStr(m_CENR, "|") > 0 AndAlso m_Memo(F).CodeEnreg = Strings.Left(m_CENR, IIf(InStr(m_CENR, "|") > 0, InStr(m_CENR, "|") - 1, 0))) Then
                    m_NbEnreg += 1
                End If
            Next
        End If
        ' Position 1 is set before MajEnreg because MajEnreg selects the entry by m_NumEnreg.
        If m_NbEnreg > 0 Then
            EtatOuvert = True
            m_NumEnreg = 1
            MajEnreg()

        Else
            m_NumEnreg = 0
            m_NbEnreg = 0
            EtatOuvert = False
        End If
        GesNavigation()
    End Sub

    ''' <summary>
    ''' Enables the controls from position and count. Example: position 2 of 3 enables both arrows,
    ''' position 1 of 1 enables neither, and any record at all enables the title button and the
    ''' record text.
    ''' </summary>
    Sub GesNavigation()
        'Gestion des boutons de navigation
        On Error Resume Next
        cmdDroite.Enabled = False
        cmdGauche.Enabled = False
        cmdEntite.Enabled = False
        txtEntiteCourante.Enabled = False

        If m_NumEnreg > 1 Then cmdGauche.Enabled = True
        If m_NumEnreg < m_NbEnreg Then cmdDroite.Enabled = True

        If m_NumEnreg > 0 Then
            cmdEntite.Enabled = True
            txtEntiteCourante.Enabled = True
        End If
        If m_NbEnreg > 0 Then
            cmdEntite.Enabled = True
            txtEntiteCourante.Enabled = True
        End If

        Exit Sub
Err_Handle:
        MsgBox("GesNavigation " & Err.Number & " " & Err.Description)

    End Sub

    '========================================================================
    '========================================================================
    '========================================================================
    'Fonctions Publiques
    '========================================================================
    '========================================================================
    '========================================================================

    Public Sub AfficheNonCourant()
        ' Opens the current record's screen without taking the in-progress highlight.
        Affiche = False
        txtEntiteCourante_Click(txtEntiteCourante, New System.EventArgs())
        Affiche = True
    End Sub

    ''' <summary>
    ''' Jumps to a 1-based record number. DAO AbsolutePosition is 0-based, hence the minus one; in
    ''' child mode the number alone selects the memo entry.
    ''' </summary>
    Public Sub MajNumEnreg(ByRef New_NumEnreg As Integer)
        'On met a  jour l'enregistrement par son numÅı¥ de position
        m_NumEnreg = New_NumEnreg
        If m_Pere = "" Then lstEnreg.AbsolutePosition = m_NumEnreg - 1
        MajEnreg()
        txtEntiteCourante_Click(txtEntiteCourante, New System.EventArgs())
    End Sub

    '========================================================================
    '========================================================================
    '========================================================================
    'Fonctions privÅı¥es
    '========================================================================
    '========================================================================
    '========================================================================
    Private Sub MajEnreg()
        'On est dÅı¥ sur un enreg propre alors on met Å  jour l'affichage et la memo
        On Error GoTo ErrorHandler

        ' The parent form is resolved here because MajEnreg can run from the lstEnreg setter
        ' before any other method has set it.
        If ParentMDIDGI Is Nothing Then
            ParentMDIDGI = CType(Me.ParentForm, MDIDGI)
        End If
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Dim stChamp As String
        Dim stCh As String
        Dim Ident As Short
        Dim stValeurEnreg As String
        Dim FND As Integer
        Dim stMemo As String
        ' Top-level mode reads the recordset's current row; child mode reads the selected memo
        ' entry.
        If m_Pere = "" Then
            If Not m_lstEnreg Is Nothing Then
                If Not m_lstEnreg.EOF Then
                    'on commence par la mise Å  jour de l'ident car il est pris en privilÅı¥ge
                    If InStr(m_NomColIdent, "|") > 0 Then
                        ' Builds the identifier from several columns. Example: "NUM|'DAT'" gives
                        ' "NUM|v1|'DAT'|v2": quotes are stripped only from the field name used for
                        ' the lookup, and the trailing "|" is cut off below.
                        stChamp = m_NomColIdent
                        stCh = ""
                        IdentCourant = ""
                        While stChamp <> ""
                            stCh = Mid(stChamp, 1, IIf(InStr(stChamp, "|") > 0, InStr(stChamp, "|") - 1, Len(stChamp)))
                            stChamp = Mid(stChamp, IIf(InStr(stChamp, "|") > 0, InStr(stChamp, "|") + 1, Len(stChamp) + 1))
                            ' Each field name has its quotes removed before the lookup; the label
                            ' keeps them.
                            IdentCourant = IdentCourant & stCh & "|" & m_lstEnreg.Fields(Replace(stCh, "'", "")).Value & "|"
                        End While
                        IdentCourant = Strings.Left(IdentCourant, Len(IdentCourant) - 1)

                    Else
                        'jointure
                        IdentCourant = m_NomColIdent & "|" & m_lstEnreg.Fields(Replace(m_NomColIdent, "'", "")).Value

                    End If

                    'id
                    'on calcule ensuite l'affichage
                    If InStr(m_NomColAffiche, "|") > 0 Then
                        ' Several display columns are joined with Separateur. Only the first
                        ' column can use the brace form, and a braced first column discards the
                        ' values built before it.
                        stChamp = m_NomColAffiche
                        stCh = ""
                        AfficheCourant = ""
                        FND = 0
                        While stChamp <> ""
                            stCh = Mid(stChamp, 1, IIf(InStr(stChamp, "|") > 0, InStr(stChamp, "|") - 1, Len(stChamp)))
                            stChamp = Mid(stChamp, IIf(InStr(stChamp, "|") > 0, InStr(stChamp, "|") + 1, Len(stChamp) + 1))
                            If FND = 0 Then
                                ' Brace form: column "ETAT{" reads field ETAT and strips "ETAT{"
                                ' and "}" from its value, so "ETAT{A}" is shown as "A".
                                If InStr(stCh, "{") > 0 Then
                                    stCh = Replace(stCh, "{", "")

                                    stValeurEnreg = m_lstEnreg.Fields(Replace(stCh, "'", "")).Value
                                    stValeurEnreg = Replace(stValeurEnreg, stCh & "{", "")
                                    stValeurEnreg = Replace(stValeurEnreg, "}", "")
                                    AfficheCourant = stValeurEnreg
                                Else
                                    AfficheCourant = AfficheCourant & m_lstEnreg.Fields(Replace(stCh, "'", "")).Value
                                End If
                            Else
                                AfficheCourant = AfficheCourant & m_Sep & m_lstEnreg.Fields(Replace(stCh, "'", "")).Value
                            End If

                            FND = FND + 1
                        End While

                    Else
                        If InStr(m_NomColAffiche, "{") > 0 Then
                            stCh = Replace(m_NomColAffiche, "{", "")
                            stValeurEnreg = m_lstEnreg.Fields(Replace(stCh, "'", "")).Value
                            stValeurEnreg = Replace(stValeurEnreg, stCh & "{", "")
                            stValeurEnreg = Replace(stValeurEnreg, "}", "")
                            AfficheCourant = stValeurEnreg
                        Else
                            AfficheCourant = m_lstEnreg.Fields(Replace(m_NomColAffiche, "'", "")).Value
                        End If
                    End If
                    'affiche
                    cmdEntite.Text = Titre & " " & m_NumEnreg & "/" & m_NbEnreg
                    ' The title button shows Titre followed by position/count, for example "Titre
                    ' 2/5".
                    txtEntiteCourante.Text = AfficheCourant
                    ToolTip1.SetToolTip(txtEntiteCourante, AfficheCourant)

                    '=================================================
                    'Maj de la m_Memo
                    '=================================================
                    stMemo = m_lstEnreg.Fields("memo").Value
                    ' The row's memo field is decoded into m_Memo before the children receive
                    ' their slice of it.
                    DORROREL_DecoderMemo(stMemo, m_Memo)

                    '=================================================
                    'on commence par la dernier enreg par le dernier filles
                    MajEntiteFils()

                    '=================================================
                    'on Maj les freres
                    '=================================================
                    MajFreres()

                End If
            Else
                'Pas de recordset -> on charge quand meme pour que les fils soit chargés
                MajEntiteFils()
                ' Even without a recordset, children and siblings are refreshed so that they can
                ' clear themselves.
                MajFreres()

            End If

        Else
            'on est sur une fii-iÅı¥e
            FND = 0
            Dim F As Integer
            ' FND counts matching entries until it reaches m_NumEnreg; only that entry updates the
            ' display.
            If Not m_Memo Is Nothing Then
                For F = 0 To UBound(m_Memo)
                    'si c'est une fils alors on vÅı¥rifie si on est dessus et on utilise IdentCourant etAfficheCourant
                    If m_Memo(F).CodeEnreg = m_CENR OrElse (InStr(m_CENR, "|") > 0 AndAlso m_Memo(F).CodeEnreg = Strings.Left(m_CENR, IIf(InStr(m_CENR, "|") > 0, InStr(m_CENR, "|") - 1, 0))) Then
                        FND += 1

                        If FND = m_NumEnreg Then
                            '***************************************
                            '*****************TOP LISTE ON***********
                            '***************************************
                            cmdEntite.Text = Titre & " " & m_NumEnreg & "/" & m_NbEnreg

                            'ident

                            If m_NomColIdent = "-1" Then
                                IdentCourant = ""
                            Else
                                ' A column name of "-1" means no identifier. Otherwise the parent
                                ' form maps the column to an index in tbval for this record code
                                ' and file type, and a negative index leaves the previous value in
                                ' place.
                                Ident = ParentMDIDGI.RecupIddansMemo(m_CENR, m_TypeFic, m_NomColIdent)
                                If Ident >= 0 Then
                                    If Ident < UBound(m_Memo(F).tbVal) Then
                                        IdentCourant = m_Memo(F).tbVal(Ident)
                                    Else
                                        'Erreur sup
                                    End If
                                End If
                            End If

                            'affichage
                            If m_NomColAffiche = "-1" Then
                                AfficheCourant = ""
                            Else
                                ' The display column is looked up without its "{", so that the
                                ' braced form resolves to the same column index.
                                Ident = ParentMDIDGI.RecupIddansMemo(m_CENR, m_TypeFic, Replace(m_NomColAffiche, "{", ""))
                                If Ident >= 0 Then
                                    If Ident < UBound(m_Memo(F).tbVal) Then
                                        AfficheCourant = m_Memo(F).tbVal(Ident)
                                    Else
                                        'Erreur sup
                                    End If
                                End If
                            End If

                            If InStr(m_NomColAffiche, "{") > 0 Then
                                'decompte
                                AfficheCourant = Replace(AfficheCourant, m_NomColAffiche, "")
                                AfficheCourant = Replace(AfficheCourant, "}", "")
                            End If
                            ' The parent form may replace the raw value with a list equivalent,
                            ' keyed on file type, identifier column, record code and value.
                            AfficheCourant = ParentMDIDGI.RecupEquivListe(AfficheCourant, m_TypeFic & m_NomColIdent & m_CENR & AfficheCourant)

                            If m_AfficheTitre Then
                                txtEntiteCourante.Text = Titre & " " & AfficheCourant
                                ToolTip1.SetToolTip(txtEntiteCourante, Titre & " " & AfficheCourant)
                            Else
                                txtEntiteCourante.Text = AfficheCourant
                                ToolTip1.SetToolTip(txtEntiteCourante, AfficheCourant)
                            End If

                            '=================================================
                            'on commence par la dernier enreg par le dernier filles
                            MajEntiteFils()
                        End If
                    End If
                Next
            End If
        End If
        ' Runs on both paths, so the arrows always match the updated position; the cursor is
        ' restored on both the normal path and the error path.
        GesNavigation()
        Cursor.Current = System.Windows.Forms.Cursors.Arrow
        GoTo FinMajEnreg
        Resume Next

ErrorHandler:
        Cursor.Current = System.Windows.Forms.Cursors.Arrow
        If Not m_lstEnreg Is Nothing Then
            For F As Integer = 0 To m_lstEnreg.Fields.Count - 1
            Next
        End If
        Resume Next
FinMajEnreg:
        Cursor.Current = System.Windows.Forms.Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Keeps a single entity in progress and makes the children of the in-progress entity visible
    ''' while hiding the children of the others, recursing down through each child's own MajEnCours.
    ''' </summary>
    Sub MajEnCours()
        'ON Met Å  jour El frÅı¥é pour centraliser un seul eNCOURS
        'ancienement UserControl OUTData
        Dim F As Integer
        Dim E As Integer
        Dim TDebug() As String
        'On remet tout Å  enCours=False
        E = RecupNbEntite()
        ' With no listed entities both loops are skipped.
        If E > 0 Then
            TDebug = VB6.CopyArray(ParentMDIDGI.Navigateur.LstEntite)
        End If
        Dim Ctl As ctlEntite
        ' Clearing EnCours on the others first means that their recursive MajEnCours calls below
        ' hide their children.
        If EnCours Then
            For F = 0 To E - 1
                Ctl = FindCtlEntite(TDebug(F))
                If (Not Ctl Is Nothing) Then
                    If Ctl.Name <> Me.Name Then
                        Ctl.EnCours = False
                    End If
                End If
            Next F
        End If

        For F = 0 To E - 1
            Ctl = FindCtlEntite(TDebug(F))
            If Ctl Is Nothing Then Continue For

            ' Children follow this control's state and are then updated recursively, so a whole
            ' subtree is shown or hidden.
            If Ctl.Pere = Me.Name Then
                If EnCours Then
                    Ctl.Visible = True
                Else
                    Ctl.Visible = False
                End If
                'petit bug sur la maj  EnCours de la 1ER on met a faux aprÅı¥s?>
                Ctl.MajEnCours()
            ElseIf EnCours = True Then
                'Petite optimisation on masque et on maj EnCours que pour les fils de Me et les fils du meme niveau qui ont un pere
                If Pere = "" Then
                    'Pour Top Liste qui ont ans pere meme niveau
                    If Ctl.Pere = "" Then
                        ' When a top-level entity becomes current, the other top-level entities
                        ' also re-run MajEnCours, which hides their subtrees.
                        If Ctl.Name <> Me.Name Then
                            Ctl.MajEnCours()
                        End If

                    End If
                End If
            End If

        Next
        ' Only the entity in progress asks the navigator to update its position display.
        If Me.EnCours Then
            ParentMDIDGI.Navigateur.GesPosition()
        End If

    End Sub

    ''' <summary>
    ''' Delegates the lookup by name to the parent form.
    ''' </summary>
    Function FindCtlEntite(ByVal entiteName As String) As ZalmeTra.ctlEntite
        FindCtlEntite = ParentMDIDGI.FindCtlEntite(entiteName)
    End Function


    Private Function RecupNbEntite() As Short

        On Error GoTo Err_Handle:

        If ParentMDIDGI Is Nothing Then
            ParentMDIDGI = CType(Me.ParentForm, MDIDGI)
        End If
        ' Returns the upper bound of the navigator's entity list, or 0 when the form or the list
        ' cannot be reached.
        RecupNbEntite = UBound(ParentMDIDGI.Navigateur.LstEntite)
        Exit Function
Err_Handle:
        RecupNbEntite = 0


    End Function
    ''' <summary>
    ''' When this control is the navigator's entry entity and the navigator reports a change for the
    ''' current identifier, reloads the recordsets of the other top-level entities that share this
    ''' TypeCD. Exceptions are swallowed.
    ''' </summary>
    Private Sub MajFreres()
        'ON maj les structures ,les datatbles freres 
        Try
            'ON maj les structures ,mais elle ne sont pas mix en ligne pour eviter tout conflit avec les fils qui maj aussi a la ligne 
            Dim F As Integer
            Dim E As Integer
            Dim TDebug() As String
            Dim nmEntite As ctlEntite


            If ParentMDIDGI Is Nothing Then
                ParentMDIDGI = CType(Me.ParentForm, MDIDGI)
            End If
            If ParentMDIDGI.Navigateur.EntiteEntree = Name Then

                ' The identifier is passed as an array split on "|": column name, value, column
                ' name, value, and so on.
                If ParentMDIDGI.Navigateur.majEntite(Split(IdentCourant, "|"), False) Then
                    'Il y a eu une evolution dans un enreg dans la table Entite
                    'on le met a jour un par un
                    E = RecupNbEntite()
                    If E > 0 Then
                        TDebug = VB6.CopyArray(ParentMDIDGI.Navigateur.LstEntite)
                    End If
                    For F = 0 To E - 1
                        nmEntite = FindCtlEntite(TDebug(F))
                        If nmEntite Is Nothing Then Continue For
                        If nmEntite.Pere = "" Then
                            If nmEntite.Name <> Me.Name Then
                                If nmEntite.TypeCD = Me.TypeCD Then
                                    If (nmEntite Is Me) Then
                                        MajRecordset()
                                    Else
                                        nmEntite.MajRecordset()
                                    End If
                                End If
                            End If
                        End If

                    Next

                End If
            End If
        Catch Ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Goes through the lstEnreg setter, so the old recordset is closed, the rows are recounted and
    ''' the first row is displayed.
    ''' </summary>
    Public Sub MajRecordset()
        lstEnreg = MDIDGI.Navigateur.RecupRecordset(Name)
    End Sub

    ''' <summary>
    ''' Applies ColBtn, read as an OLE colour, to all four child controls; errors are skipped.
    ''' </summary>
    Public Sub MajCouleurBtn()
        On Error Resume Next
        cmdEntite.BackColor = System.Drawing.ColorTranslator.FromOle(m_ColBtn)
        cmdDroite.BackColor = System.Drawing.ColorTranslator.FromOle(m_ColBtn)
        cmdGauche.BackColor = System.Drawing.ColorTranslator.FromOle(m_ColBtn)
        txtEntiteCourante.BackColor = System.Drawing.ColorTranslator.FromOle(m_ColBtn)

        Exit Sub
Err_Handle:
        MsgBox("UserControl_InitProperties " & Err.Number & " " & Err.Description)

    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit

    End Sub
    ''' <summary>
    ''' Runs once designer initialization is done, so the navigation buttons reflect the (empty)
    ''' starting state.
    ''' </summary>
    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        Affiche = True
        GesNavigation()
    End Sub

    Private Sub ctlEntite_EvtMajEnreg() Handles Me.EvtMajEnreg
        MajEnreg()
    End Sub

    ''' <summary>
    ''' Darkens the title button on hover by 15 per channel, floored at 0. Example: (200, 10, 100)
    ''' becomes (185, 0, 85); alpha is kept.
    ''' </summary>
    Private Sub cmdEntite_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEntite.MouseEnter
        Dim nmColor As System.Drawing.Color
        Dim byR, byG, byB As Byte
        'on assombri la couleur du bouton
        m_colorSave = cmdEntite.BackColor
        byR = IIf(m_colorSave.R - 15 >= 0, m_colorSave.R - 15, 0)
        byG = IIf(m_colorSave.G - 15 >= 0, m_colorSave.G - 15, 0)
        byB = IIf(m_colorSave.B - 15 >= 0, m_colorSave.B - 15, 0)
        nmColor = System.Drawing.Color.FromArgb(m_colorSave.A, byR, byG, byB)
        cmdEntite.BackColor = nmColor

    End Sub

    ''' <summary>
    ''' Restores the colour saved on MouseEnter.
    ''' </summary>
    Private Sub cmdEntite_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEntite.MouseLeave
        cmdEntite.BackColor = m_colorSave
    End Sub
    ''' <summary>
    ''' Gives the control another chance to resolve its parent form.
    ''' </summary>
    Private Sub ctlEntite_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Validated
        If ParentMDIDGI Is Nothing Then
            ParentMDIDGI = CType(Me.ParentForm, MDIDGI)
        End If
    End Sub
End Class
