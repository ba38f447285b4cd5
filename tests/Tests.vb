Public Class Окно1Тесты

    Sub New()
        Окно10Окно10.Show()
    End Sub

    Function Диалог(Кнопка As Button) As Object
        Dim Окно As Form = Nothing, Таймер As New Timer With {.Interval = 2000, .Enabled = True}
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
        Assert.True(Окно10ПанельОткрытка0.Parent Is Окно10Двойная_панель10.Panel1 And Окно10Надпись10.Bottom <= Окно10ТекстПоздравляю0.Top)
    End Sub

    <Fact>
    Sub Открытка()
        Окно10ТекстПоздравляю0.Text = "A"
        Окно10ТекстЖеланий0.Text = "B"
        Assert.Equal("A" & vbLf & "B", Окно10НадписьПоздравляю0.Text)
    End Sub

    <Fact>
    Sub ПросмотрИПечать()
        Dim Просмотр As Object = New Drawing.Printing.PreviewPrintController
        Окно10Окно_печати10.PrintController = Просмотр
        Окно10ТекстПоздравляю0.Text = "A"
        Assert.Same(Окно10Окно_печати10, Диалог(Окно10КнопкаПредварительный0).Document)
        Окно10КнопкаПечать0.PerformClick()
        Assert.Equal(1S, Окно10Окно_печати10.PrinterSettings.Copies)
        Assert.True(Enumerable.Range(0, 9999).Any(Function(i) Просмотр.GetPreviewPageInfo()(0).Image.GetPixel(100 + i Mod 99, 100 + i \ 99).R < 128))
        Окно10ТекстКопий0.Text = "2"
        Окно10КнопкаПечать0.PerformClick()
        Assert.Equal(2S, Окно10Окно_печати10.PrinterSettings.Copies)
    End Sub

    <Fact>
    Sub НастройкаПечати()
        Assert.NotNull(Диалог(Окно10КнопкаНастройкаПечати0))
    End Sub

End Class
