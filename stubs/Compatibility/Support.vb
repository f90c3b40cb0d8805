' Stand-in for the module Support of Microsoft.VisualBasic.Compatibility.VB6 (the Visual Basic 6
' compatibility library), which cannot be had here. Only the members the program calls are here:
' Format with the rules of Visual Basic 6, CopyArray, the twips/pixels conversions, the item data
' and item text of list and combo boxes, and the font changes.
Option Strict Off
Option Explicit On

Imports System.Globalization

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        ' Visual Basic 6 formats a number, a numeric string (read in the current culture, as VB6
        ' read it with the user's locale) or a date; any other string comes back as it is, so
        ' Format("", "000") gives "" and Format("A12", "000") gives "A12". A number given a date
        ' format is a date serial, and a date given a number format its serial; a date-like string
        ' given a date format is read as a date. Number formats are the same as .NET's custom ones
        ' ("0", "#", "," for thousands, "." for the decimal point, literals such as " " or "/").
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If Expression Is Nothing OrElse TypeOf Expression Is DBNull Then Return ""
            Dim Culture As CultureInfo = CultureInfo.CurrentCulture
            Dim Nombre As Double
            If TypeOf Expression Is Date Then
                If Style = "" OrElse EstFormatDate(Style) Then Return FormatDate(CDate(Expression), Style)
                Nombre = CDate(Expression).ToOADate()
            ElseIf TypeOf Expression Is String Then
                Dim Texte As String = CStr(Expression)
                Dim LaDate As Date
                If Double.TryParse(Texte, NumberStyles.Float Or NumberStyles.AllowThousands, Culture, Nombre) Then
                    If Style = "" Then Return Texte
                ElseIf EstFormatDate(Style) AndAlso Date.TryParse(Texte, Culture, DateTimeStyles.None, LaDate) Then
                    Return FormatDate(LaDate, Style)
                Else
                    Return Texte
                End If
            ElseIf TypeOf Expression Is Boolean Then
                Nombre = If(CBool(Expression), -1, 0)
            ElseIf TypeOf Expression Is IConvertible Then
                Nombre = Convert.ToDouble(Expression, Culture)
            Else
                Return Expression.ToString()
            End If
            If Style = "" Then Return Nombre.ToString(Culture)
            If EstFormatDate(Style) Then Return FormatDate(Date.FromOADate(Nombre), Style)
            Return Nombre.ToString(Style, Culture)
        End Function

        ' A format is a date format when it holds a date or time letter outside quotes and no
        ' digit placeholder.
        Private Function EstFormatDate(ByVal Style As String) As Boolean
            Dim DateTrouvee As Boolean = False
            Dim i As Integer = 0
            While i < Style.Length
                Dim c As Char = Style(i)
                If c = """"c Then
                    i = Style.IndexOf(""""c, i + 1)
                    If i < 0 Then Exit While
                ElseIf c = "\"c Then
                    i += 1
                ElseIf c = "0"c OrElse c = "#"c Then
                    Return False
                ElseIf "dmyhnsDMYHNS".IndexOf(c) >= 0 Then
                    DateTrouvee = True
                End If
                i += 1
            End While
            Return DateTrouvee
        End Function

        ' Date letters of Visual Basic 6, in either case: d dd ddd dddd, m mm mmm mmmm (minutes
        ' right after an hour), yy yyyy, h hh, n nn, s ss; "/" and ":" are the culture's
        ' separators; quoted text and a character after "\" are copied, as is any other character.
        Private Function FormatDate(ByVal Valeur As Date, ByVal Style As String) As String
            Dim Culture As CultureInfo = CultureInfo.CurrentCulture
            If Style = "" Then Return Valeur.ToString(Culture)
            Dim Resultat As New System.Text.StringBuilder
            Dim ApresHeure As Boolean = False
            Dim i As Integer = 0
            While i < Style.Length
                Dim c As Char = Char.ToLowerInvariant(Style(i))
                Dim n As Integer = 1
                While i + n < Style.Length AndAlso Char.ToLowerInvariant(Style(i + n)) = c
                    n += 1
                End While
                Select Case c
                    Case "d"c
                        Select Case n
                            Case 1 : Resultat.Append(Valeur.Day)
                            Case 2 : Resultat.Append(Valeur.Day.ToString("00"))
                            Case 3 : Resultat.Append(Culture.DateTimeFormat.GetAbbreviatedDayName(Valeur.DayOfWeek))
                            Case Else : Resultat.Append(Culture.DateTimeFormat.GetDayName(Valeur.DayOfWeek))
                        End Select
                    Case "m"c
                        If ApresHeure AndAlso n <= 2 Then
                            Resultat.Append(If(n = 1, Valeur.Minute.ToString(), Valeur.Minute.ToString("00")))
                        Else
                            Select Case n
                                Case 1 : Resultat.Append(Valeur.Month)
                                Case 2 : Resultat.Append(Valeur.Month.ToString("00"))
                                Case 3 : Resultat.Append(Culture.DateTimeFormat.GetAbbreviatedMonthName(Valeur.Month))
                                Case Else : Resultat.Append(Culture.DateTimeFormat.GetMonthName(Valeur.Month))
                            End Select
                        End If
                    Case "y"c
                        Resultat.Append(If(n <= 2, (Valeur.Year Mod 100).ToString("00"), Valeur.Year.ToString("0000")))
                    Case "h"c
                        Resultat.Append(If(n = 1, Valeur.Hour.ToString(), Valeur.Hour.ToString("00")))
                    Case "n"c
                        Resultat.Append(If(n = 1, Valeur.Minute.ToString(), Valeur.Minute.ToString("00")))
                    Case "s"c
                        Resultat.Append(If(n = 1, Valeur.Second.ToString(), Valeur.Second.ToString("00")))
                    Case "/"c
                        Resultat.Append(Culture.DateTimeFormat.DateSeparator, 0, 1)
                        n = 1
                    Case ":"c
                        Resultat.Append(Culture.DateTimeFormat.TimeSeparator, 0, 1)
                        n = 1
                    Case """"c
                        Dim Fin As Integer = Style.IndexOf(""""c, i + 1)
                        If Fin < 0 Then Fin = Style.Length
                        Resultat.Append(Style, i + 1, Fin - i - 1)
                        n = Fin - i + 1
                    Case "\"c
                        If i + 1 < Style.Length Then Resultat.Append(Style(i + 1))
                        n = 2
                    Case Else
                        Resultat.Append(Style, i, n)
                End Select
                If c = "h"c Then
                    ApresHeure = True
                ElseIf c <> ":"c AndAlso c <> " "c Then
                    ApresHeure = False
                End If
                i += n
            End While
            Return Resultat.ToString()
        End Function

        ' The copy holds the same elements (the arrays inside them are shared).
        Public Function CopyArray(ByVal Source As System.Array) As System.Array
            If Source Is Nothing Then Return Nothing
            Return CType(Source.Clone(), System.Array)
        End Function

        ' 1440 twips to the inch: 15 twips a pixel at 96 dots per inch.
        Private m_PixelsParPouceX, m_PixelsParPouceY As Single

        Private Sub LireResolution()
            If m_PixelsParPouceX = 0 Then
                Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                    m_PixelsParPouceX = g.DpiX
                    m_PixelsParPouceY = g.DpiY
                End Using
            End If
        End Sub

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            LireResolution()
            Return X * m_PixelsParPouceX / 1440
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            LireResolution()
            Return Y * m_PixelsParPouceY / 1440
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            LireResolution()
            Return X * 1440 / m_PixelsParPouceX
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            LireResolution()
            Return Y * 1440 / m_PixelsParPouceY
        End Function

        ' The item data of a list or combo box item travels with the item: an item that has data
        ' is held as an ElementListe, whose text is the item's text. An item without data has 0.
        Private Class ElementListe
            Public ReadOnly Texte As String
            Public ReadOnly Donnee As Integer

            Public Sub New(ByVal Texte As String, ByVal Donnee As Integer)
                Me.Texte = Texte
                Me.Donnee = Donnee
            End Sub

            Public Overrides Function ToString() As String
                Return Texte
            End Function
        End Class

        Private Function Elements(ByVal Liste As Control) As System.Collections.IList
            If TypeOf Liste Is ComboBox Then Return CType(Liste, ComboBox).Items
            Return CType(Liste, ListBox).Items
        End Function

        Public Function GetItemData(ByVal Liste As Control, ByVal Index As Integer) As Integer
            Dim Element As Object = Elements(Liste)(Index)
            If TypeOf Element Is ElementListe Then Return CType(Element, ElementListe).Donnee
            Return 0
        End Function

        Public Sub SetItemData(ByVal Liste As Control, ByVal Index As Integer, ByVal Donnee As Integer)
            Elements(Liste)(Index) = New ElementListe(GetItemString(Liste, Index), Donnee)
        End Sub

        Public Function GetItemString(ByVal Liste As Control, ByVal Index As Integer) As String
            Dim Element As Object = Elements(Liste)(Index)
            If Element Is Nothing Then Return ""
            Return Element.ToString()
        End Function

        Public Sub SetItemString(ByVal Liste As Control, ByVal Index As Integer, ByVal Texte As String)
            Dim Element As Object = Elements(Liste)(Index)
            If TypeOf Element Is ElementListe Then
                Elements(Liste)(Index) = New ElementListe(Texte, CType(Element, ElementListe).Donnee)
            Else
                Elements(Liste)(Index) = Texte
            End If
        End Sub

        Public Function FontChangeName(ByVal CurrentFont As Font, ByVal Name As String) As Font
            Return New Font(Name, CurrentFont.Size, CurrentFont.Style, CurrentFont.Unit)
        End Function

        Public Function FontChangeSize(ByVal CurrentFont As Font, ByVal Size As Single) As Font
            Return New Font(CurrentFont.FontFamily, Size, CurrentFont.Style, CurrentFont.Unit)
        End Function

        Public Function FontChangeBold(ByVal CurrentFont As Font, ByVal Bold As Boolean) As Font
            Dim Style As FontStyle = CurrentFont.Style And Not FontStyle.Bold
            If Bold Then Style = Style Or FontStyle.Bold
            Return New Font(CurrentFont, Style)
        End Function

    End Module

End Namespace
