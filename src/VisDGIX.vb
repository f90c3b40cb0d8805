' Keeps a shared instance count: construction raises it through the initialization routine, and
' the terminate routine lowers it.
Option Strict Off
Option Explicit On

<System.Runtime.InteropServices.ProgId("VisDGIX_NET.VisDGIX")>
Public Class VisDGIX

   Private Sub Class_Initialize_Renamed()
      On Error GoTo ERR_PROC

      If gintInstanceCount = 0 Then
         gintInstanceCount = 0
      End If
      gintInstanceCount = gintInstanceCount + 1
      Exit Sub

PROC_EXIT:
      Cursor.Current = System.Windows.Forms.Cursors.Default
      Exit Sub

ERR_PROC:
      If Err.Number <> 0 Then
         Dim c_strMessage$
         Dim c_intType As Short
         Dim c_strTitre As String
         ' Str gives positive numbers a leading space, so error 5 yields "text -  5".
         c_strMessage = ErrorToString & " - " & Str(Err.Number)
         c_intType = MsgBoxStyle.Critical
         c_strTitre = "Erreur d'intialisation de VisDGIX."
         ' After the message, End stops the whole program, so a failed initialization never
         ' returns to the caller.
         ServerMsg(c_strMessage, c_intType, c_strTitre)
         End
      End If
      Resume PROC_EXIT
   End Sub


   Public Sub New()
      MyBase.New()
      Class_Initialize_Renamed()
   End Sub

   Private Sub Class_Terminate_Renamed()

      gintInstanceCount = gintInstanceCount - 1
   End Sub

End Class
