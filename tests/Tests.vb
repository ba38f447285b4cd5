''' <summary>
''' UI tests that work the form through its shared controls. The constructor shows Окно1, and Диалог
''' clicks a button, then closes and returns the modal dialog that is open two seconds later. The
''' tests check the order of the right panel, the combined greeting text, that preview and print use
''' the shared print document and copy count, and that page setup opens a dialog.
''' </summary>
Public Class Окно1Тесты

    Sub New()
        Окно1.Show()
    End Sub

    Function Диалог(Кнопка As Button) As Object
        Dim Окно As Form = Nothing, Таймер As New Timer With {.Interval = 2000, .Enabled = True}
        ' The tick runs while PerformClick is still blocked inside the dialog's modal loop, which
        ' is why the timer can find and close that dialog.
        AddHandler Таймер.Tick, Sub()
            Таймер.Stop()
            Окно = Application.OpenForms.Cast(Of Form).Last(Function(ф) ф.Modal)
            Окно.Close()
        End Sub
        Кнопка.PerformClick()
        Return Окно
    End Function

    <Fact>
    Sub Раскладка()
        Assert.True(ПанельОткрытка.Parent Is Двойная_панель1.Panel1 And Надпись1.Bottom <= ТекстПоздравляю.Top)
    End Sub

    <Fact>
    Sub Открытка()
        ТекстПоздравляю.Text = "A"
        ТекстЖеланий.Text = "B"
        Assert.Equal("A" & vbLf & "B", НадписьПоздравляю.Text)
    End Sub

    <Fact>
    Sub ПросмотрИПечать()
        Dim Просмотр As Object = New Drawing.Printing.PreviewPrintController
        Окно_печати1.PrintController = Просмотр
        ТекстПоздравляю.Text = "A"
        Assert.Same(Окно_печати1, Диалог(КнопкаПредварительный).Document)
        КнопкаПечать.PerformClick()
        Assert.Equal(1S, Окно_печати1.PrinterSettings.Copies)
        ' Scans a 99-pixel-wide block of the first preview page, starting at (100,100), for a dark
        ' pixel, which shows that the text was drawn.
        Assert.True(Enumerable.Range(0, 9999).Any(Function(i) Просмотр.GetPreviewPageInfo()(0).Image.GetPixel(100 + i Mod 99, 100 + i \ 99).R < 128))
        ТекстКопий.Text = "2"
        КнопкаПечать.PerformClick()
        Assert.Equal(2S, Окно_печати1.PrinterSettings.Copies)
    End Sub

    <Fact>
    Sub НастройкаПечати()
        Assert.NotNull(Диалог(КнопкаНастройкаПечати))
    End Sub

End Class
