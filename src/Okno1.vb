Partial Module CodeAlg

    Sub Main()
        Application.Run(Окно10Окно10)
    End Sub

    Sub Разложить() Handles Окно10Окно10.Load
        Окно10Окно10.Controls.Add(Окно10Двойная_панель10)
        Окно10ПанельОткрытка0.Controls.AddRange({Окно10НадписьПоздравляю0, Окно10РисунокОткрытки0})
        Окно10РисунокОткрытки0.Dock = DockStyle.Top
        Окно10ПанельОткрытка0.Dock = DockStyle.Fill
        Окно10НадписьПоздравляю0.Dock = DockStyle.Fill
        With Окно10Двойная_панель10
            .Dock = DockStyle.Fill
            .Panel1.Controls.Add(Окно10ПанельОткрытка0)
            .Panel2.Controls.AddRange({Окно10КнопкаПечать0, Окно10КнопкаПредварительный0, Окно10КнопкаНастройкаПечати0,
                Окно10ТекстКопий0, Окно10Надпись30, Окно10ТекстЖеланий0, Окно10Надпись20, Окно10ТекстПоздравляю0, Окно10Надпись10})
            Dim Подписи = {"Печать", "Предварительный просмотр", "Настройка печати", "", "Копий:", "", "Желаю:", "", "Поздравляю:"}
            For i = 0 To 8
                .Panel2.Controls(i).Dock = DockStyle.Top
                .Panel2.Controls(i).Text = Подписи(i)
            Next
        End With
    End Sub

    Sub ПоказатьОткрытку() Handles Окно10ТекстПоздравляю0.TextChanged, Окно10ТекстЖеланий0.TextChanged
        Окно10НадписьПоздравляю0.Text = Окно10ТекстПоздравляю0.Text & vbLf & Окно10ТекстЖеланий0.Text
    End Sub

    Sub НастроитьПечать() Handles Окно10КнопкаНастройкаПечати0.Click
        Call New PageSetupDialog With {.Document = Окно10Окно_печати10}.ShowDialog()
    End Sub

    Sub Просмотреть() Handles Окно10КнопкаПредварительный0.Click
        Dim Печать = Окно10Окно_печати10.PrintController
        Call New PrintPreviewDialog With {.Document = Окно10Окно_печати10}.ShowDialog()
        Окно10Окно_печати10.PrintController = Печать
    End Sub

    Sub Напечатать() Handles Окно10КнопкаПечать0.Click
        With Окно10Окно_печати10
            .PrinterSettings.Copies = Math.Max(Val(Окно10ТекстКопий0.Text), 1)
            .Print()
        End With
    End Sub

    Sub НарисоватьЛист(sender As Object, e As PrintPageEventArgs) Handles Окно10Окно_печати10.PrintPage
        e.Graphics.DrawString(Окно10НадписьПоздравляю0.Text, Окно10НадписьПоздравляю0.Font, Brushes.Black, e.MarginBounds)
    End Sub

End Module
