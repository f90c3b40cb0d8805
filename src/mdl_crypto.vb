Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Module Mdl_crypto
	
	
	Public Declare Function string_encrypt Lib "msjdt35.dll" Alias "h" (ByRef chaine As String, ByVal strLen As Short, ByRef pass As String, ByVal type_enc As Integer, ByRef salt As String, <MarshalAs(UnmanagedType.AsAny)> ByVal buf_resultat As Object) As Short
	
	Public Declare Function string_decrypt Lib "msjdt35.dll" Alias "i" (ByRef buf_aDechiffrer As Byte, ByVal pass As String, ByVal buf_resultat As String) As Short
	
	' idem mais chaine contient tout le buffer
	Public Declare Function test_string_decrypt Lib "msjdt35.dll" Alias "j" (ByRef chaine As Byte, ByVal pass As String) As Short
	
	Public Declare Function path_file_decrypt Lib "msjdt35.dll" Alias "f" (ByRef InPath As String, ByRef InName As String, ByRef OutPath As String, ByRef OutName As String, ByRef pwd As String) As Short
	
	Public Declare Function path_file_crypt Lib "msjdt35.dll" Alias "e" (ByRef InPath As String, ByRef InName As String, ByRef OutPath As String, ByRef OutName As String, ByRef pwd As String, ByVal type_enc As Short) As Short
	
	' return 1 si le mot de passe est bon
	Public Declare Function test_file_decrypt Lib "msjdt35.dll" Alias "g" (ByRef InPath As String, ByRef pwd As String) As Short
	
	Public Declare Function file_decrypt Lib "msjdt35.dll" Alias "d" (ByVal InPath As String, ByVal OutPath As String, ByVal pwd As String) As Short
	
	Public Declare Function file_crypt Lib "msjdt35.dll" Alias "c" (ByRef InPath As String, ByRef OutPath As String, ByRef pwd As String, ByVal type_enc As Short) As Short
	
	Public Declare Function taille_donnee_cryptee Lib "msjdt35.dll" Alias "k" (ByRef chaine As String, ByVal strLen As Short, ByRef pass As String, ByVal type_enc As Short) As Integer
	
	Declare Sub CopyMemory Lib "kernel32" Alias "RtlMoveMemory" (ByVal xDest As Object, ByVal xSource As Object, ByVal nbytes As Integer)
	
	
	Public Sub DecrypterCommand(ByRef valeurCommand As String)
		Dim valeurDuPremierParametre As String
		Dim resultatParsing As Boolean
		valeurDuPremierParametre = ""
		
		' Retirer les guillemets éventuels
		If InStr(1, valeurCommand, """") Then
			valeurCommand = Mid(valeurCommand, 2)
		End If
		If Right(valeurCommand, 1) = """" Then
			valeurCommand = Left(valeurCommand, Len(valeurCommand) - 1)
		End If
		
		resultatParsing = ParserLigneCommande(DecrypterFichierCommande(valeurCommand), valeurDuPremierParametre, utilisateur, mdpUtilisateur, CheminBd, dataref, password, DestinataireCD)
		
		If resultatParsing Then
			Dim cTypecom As String
			Dim aTypecom() As String
			cTypecom = valeurDuPremierParametre
			aTypecom = Split(cTypecom, "_")
			TypeCD = aTypecom(0)
			NumCD = aTypecom(1) & "_" & aTypecom(2) & "_" & aTypecom(3)
			AnneeCD = aTypecom(1)
			DptCD = aTypecom(2)
			
			'Ajout à la version Traitements périodiques
			On Error Resume Next
			If CShort(AnneeCD) >= 2011 And TypeCD = "TP" Then
				If DestinataireCD = "" Then
					MsgBox("Appel de VisuSolmeVan CFE incorrect." & vbCrLf & "Version CFE erronée.")
					
					System.Windows.Forms.Application.Exit()
					End
				End If
			End If
			'fin de l'ajout
		Else
			MsgBox("Appel de VisuSolmeVan incorrect." & vbCrLf & "Ligne de commande erronée.")
			
			System.Windows.Forms.Application.Exit()
			End
		End If
	End Sub
	
	Public Function DecrypterFichierCommande(ByRef fichier As String) As String
		Dim fs As Object
		Dim f As Object
		Dim fic_crypt As String
		Dim retour As Short
		
		' Definir si le chargement des donnees doit etre crypte
		' selon la presence du fichier de donnees crypte
		fic_crypt = fichier & ".cryp"
		
		On Error GoTo err_decrypt_commande
		
		' si le fichier crypte existe , le decrypte
		retour = file_decrypt(fic_crypt, fichier, Mid(fichier, 1, 31))
		
		fs = CreateObject("Scripting.FileSystemObject")
		
		On Error GoTo err_decrypt_commande
		' lecture  du flux d entree ( fichier decrypte )
		f = fs.OpenTextFile(fichier, 1, True)
		DecrypterFichierCommande = f.ReadLine
		f.Close()
		
		' effacement du fichier decrypte en clair
		f = fs.GetFile(fichier)
		f.Delete()
		
		' effacement du fichier crypte
		f = fs.GetFile(fic_crypt)
		f.Delete()
		
err_decrypt_commande: 
		On Error GoTo -1
		On Error Resume Next
		If Not f Is Nothing Then f.Close()
	End Function
	
	Public Function ParserLigneCommande(ByVal ligneCommande As String, ByRef version As String, ByRef utilisateur As String, ByRef mdpUtilisateur As String, ByRef datapath As String, ByRef dataref As String, ByRef password As String, ByRef destinataire As String) As Boolean
		Dim pos2 As Integer
		Dim pos3 As Integer
		Dim pos4 As Integer
		Dim pos5 As Integer
		Dim pos6 As Integer
		
		On Error GoTo err_parser
		If Len(ligneCommande) > 0 Then
			pos2 = InStr(1, ligneCommande, " U:", CompareMethod.Text)
			pos3 = InStr(1, ligneCommande, " M:", CompareMethod.Text)
			pos4 = InStr(pos2, ligneCommande, " D:", CompareMethod.Text)
			pos5 = InStr(pos4, ligneCommande, " F:", CompareMethod.Text)
			pos6 = InStr(pos5, ligneCommande, " P:", CompareMethod.Text)
			'Ajout à la version Traitements périodiques
			Dim pos7 As Integer
			pos7 = InStr(pos5, ligneCommande, " L:", CompareMethod.Text)
			
			version = Mid(ligneCommande, 3, pos2 - 3)
			utilisateur = Mid(ligneCommande, pos2 + 3, pos3 - pos2 - 3)
			mdpUtilisateur = Mid(ligneCommande, pos3 + 3, pos4 - pos3 - 3)
			datapath = Mid(ligneCommande, pos4 + 3, pos5 - pos4 - 3)
			dataref = Mid(ligneCommande, pos5 + 3, pos6 - pos5 - 3)
			
			If pos7 = 0 Then
				password = Mid(ligneCommande, pos6 + 3)
				destinataire = ""
			Else
				password = Mid(ligneCommande, pos6 + 3, pos7 - pos6 - 3)
				destinataire = Mid(ligneCommande, pos7 + 3)
			End If
			
			'fin de l'ajout
			
			ParserLigneCommande = True
			Exit Function
		End If
		
err_parser: 
		ParserLigneCommande = False
		
	End Function
	
	Public Function chargerBD(ByRef datapath As String, ByRef dataref As String, ByRef password As String, ByRef nbCommunes As Short) As String()
		
		Dim resultat() As String ' lignes des communes
		Dim table() As String ' caracteres lus dans le fichier
		Dim connex As Short ' file connex for BDD
		Dim l_item As String
		Dim s_buf As String
		Dim buff() As Byte
		Dim taille As Short
		Dim lg As Short
		Dim longueur(4) As Byte
		Dim index_max As Short ' nombre de communes
		Dim old_debut_tranche As Integer
		Dim i1 As Short
		Dim ptr1 As Integer
		Dim char_num As Integer
		Dim retourDll As Object
		
		Dim charProv As String
		Dim charCode As String
		Dim charLib As String
		
		On Error GoTo load_error
		
		' mise à 0 de l'index et initialisation des différents compteurs
		lg = 0 : old_debut_tranche = 1 : index_max = 0
		
		' creation dynamique du tableau de 1024 elements
		
		ptr1 = 1024
		
		ReDim Preserve table(ptr1)
		
		'Open the file
		connex = FreeFile
		FileOpen(connex, dataref, OpenMode.Binary, OpenAccess.Read, OpenShare.Shared)
		
		'Écriture dynamique du tableau, si le tableau fait moins que ptr1, il sera redimensionné à chaque itération de la boucle
		While Not EOF(connex)
			
			If Loc(connex) > ptr1 / 2 Then
				ptr1 = ptr1 * 2
				
				ReDim Preserve table(ptr1)
				
			End If
			
			' caracteres separateurs ( TAB )
			char_num = CInt(Loc(connex))
			table(char_num) = InputString(connex, 1)
			
			If table(char_num) = Chr(9) OrElse table(char_num) = vbTab Then
				Select Case lg
					
					' Charger le matricule de la commune
					
					Rem Oui peut contenir n'importe quel caractere d'ou a suppress sinon erreur
					
					Case 0
						l_item = ""
						
						' reconstitution du matricule de la commune
						' zone matricule commune
						'   | prefixe zone|     numero zone    | code commune | sep TAB |
						'      XX 123456789004920059......    02001               Bugeat
						
						For i1 = 0 To (char_num - old_debut_tranche - 1)
							l_item = l_item & table(old_debut_tranche + i1)
						Next 
						
						old_debut_tranche = char_num + 1
						lg = 1
						
						'Charger la lib commune,fin du matricule
					Case 1
						charProv = ""
						' reconstitution de la lib
						
						For i1 = 0 To (char_num - old_debut_tranche - 1)
							charProv = charProv & table(old_debut_tranche + i1)
						Next 
						
						old_debut_tranche = char_num + 1
						
						'------------------------------------------'
						' Lecture des 4 caracteres de la longueur  '
						'------------------------------------------'
						ReDim Preserve buff(4)
						For i1 = 1 To 4
							s_buf = InputString(connex, 1)
							table(char_num) = s_buf
							If s_buf <> "" Then
								longueur(i1) = Asc(s_buf)
							Else
								longueur(i1) = 0
							End If
						Next 
						
						' calcul de la longueur de la valeur cryptee
						taille = longueur(1) + longueur(2) * 255 + longueur(3) * 255 * 255 + longueur(4) * 255 * 255 * 255
						charCode = New String(vbNullChar, taille)
						
						'-----------------------------------------------------'
						' Mise a l'echelle du buffer puis lecture de celui-ci '
						'-----------------------------------------------------'
						ReDim Preserve buff(taille + 4)
						' recopie de la longueur
						For i1 = 1 To 4
							buff(i1) = longueur(i1)
						Next 
						
						' lecture du buffer codee et sep de ligne
						For i1 = 5 To taille + 4
							s_buf = InputString(connex, 1)
							If s_buf <> "" Then
								buff(i1) = Asc(s_buf)
							Else
								buff(i1) = 0
							End If
							
							table(char_num) = s_buf
						Next 
						
						' CRLF qui reste sur le stream
						s_buf = InputString(connex, 1)
						table(char_num) = s_buf
						s_buf = InputString(connex, 1)
						table(char_num) = s_buf
						
						' valeur decryptee par la lib dans charCode
						retourDll = test_string_decrypt(buff(1), password)
						retourDll = string_decrypt(buff(1), password, charCode)
						index_max = index_max + 1
						ReDim Preserve resultat(index_max)
						charLib = l_item
						charLib = charLib & vbTab
						charLib = charLib & charProv
						charLib = charLib & vbTab
						charLib = charLib & charCode
						charLib = Replace(charLib, vbNullChar, "")
						resultat(index_max) = charLib
						old_debut_tranche = char_num + 1
						lg = 0
				End Select
				
			End If
			
		End While
		
		FileClose(connex)
		nbCommunes = index_max
		chargerBD = CType(VB6.CopyArray(resultat), String())
		
		Exit Function
		Resume Next
		
load_error: 
		MsgBox("Chargement des données : " & Err.Description)
		On Error GoTo -1
		On Error Resume Next
		FileClose(connex)
	End Function
End Module
