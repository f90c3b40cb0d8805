''' <summary>
''' The VB6 control arrays, Format and the PowerPacks shapes as the program's own code uses them.
''' </summary>
Public Class CompatTests
    <Fact>
    Public Sub CommandBarButton_ReachesCommandBarClickWithItsIndex()
        Demarrer("TF")
        SurIU(Sub()
                  ' No search has been run, so clicking CommandBar(2) gives this message. This
                  ' shows the button's click reaches CommandBar_Click with index 2.
                  MDIDGI.CommandBar(2).PerformClick()
                  Assert.Equal({"Vous devez effectuer une recherche"}, Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub OptionButton_ReachesOptEditionCheckedChanged()
        SurIU(Sub()
                  Using f As New frmEditCAD()
                      ' LocalParcelle(0) is checked and made visible before the option changes.
                      ' The CheckedChanged handler of optEdition(1) then unchecks it, even though
                      ' the form is never shown.
                      f.LocalParcelle(0).Checked = True
                      f.LocalParcelle(0).Visible = True
                      f.optEdition(1).Checked = True
                      Assert.False(f.LocalParcelle(0).Checked)
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub ScreenLoad_ColoursItsShapes()
        SurIU(Sub()
                  Using f As New frmVoie()
                      f.Show()
                      ' FromOle reads the value as an OLE colour, the same form in which the
                      ' program stores it.
                      Dim couleur As Color = ColorTranslator.FromOle(&H9AF2FA)
                      Assert.Equal(couleur, f._Surface_0.BackColor)
                      Using image As New Bitmap(f.ShapeContainer1.Width, f.ShapeContainer1.Height)
                          f.ShapeContainer1.DrawToBitmap(image, New Rectangle(0, 0, image.Width, image.Height))
                          ' The pixel at the shape's centre is read from the container's drawing,
                          ' which shows the fill is painted and not only set as a property.
                          Dim centre As Color = image.GetPixel(f._Surface_0.Left + f._Surface_0.Width \ 2, f._Surface_0.Top + f._Surface_0.Height \ 2)
                          Assert.Equal(couleur.ToArgb(), centre.ToArgb())
                      End Using
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub ScreenLoad_ScalesItsLinesOnce()
        Demarrer("IR")
        SurIU(Sub()
                  Using f As New frmIRRedevable()
                      ' Show runs the form's load, which scales the lines. Scaling a second time
                      ' would turn 388 into about 497.
                      f.Show()
                      ' 303, 668 and 167 in the designer, times 1.28.
                      Assert.Equal({388, 855, 214, 214}, {f._Line1_0.X1, f._Line1_0.X2, f._Line1_0.Y1, f._Line1_0.Y2})
                  End Using
              End Sub)
    End Sub
End Class
