''' <summary>The tour (job 10).</summary>
Public Class TourTests

    <Fact>
    Public Sub WeiterAndZurueckWrapAndClosingRemembersIt()
        Ui.Run(Sub()
                   Dim tour = Forms.frmKurzvorstellung
                   If Not tour.Visible Then tour.Show(Forms.Form1)
                   tour.PageSlider1.SelectedPageIndex = 0
                   ' The tour has seven pages. Weiter wraps from 6 to 0, so seven clicks end at 7
                   ' Mod 7 = 0.
                   For page = 1 To 7
                       tour.ButtonX1.PerformClick()
                       Assert.Equal(page Mod 7, tour.PageSlider1.SelectedPageIndex)
                   Next
                   ' Zurück wraps the other way, from page 0 to page 6.
                   tour.ButtonX2.PerformClick()
                   Assert.Equal(6, tour.PageSlider1.SelectedPageIndex)
                   tour.ButtonX2.PerformClick()
                   Assert.Equal(5, tour.PageSlider1.SelectedPageIndex)

                   ' Kurzvor is set to 0 here so that a 1 afterwards can only come from ButtonX3.
                   Settings.Kurzvor = 0
                   tour.ButtonX3.PerformClick()
               End Sub)
        ' Reload reads the stored settings, so a 1 proves closing saved the value rather than only
        ' setting it in memory.
        Settings.Reload()
        Assert.Equal(1, Settings.Kurzvor)
    End Sub
End Class
