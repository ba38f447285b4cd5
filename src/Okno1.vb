Partial Module CodeAlg

    Sub Main()
        Application.Run(Окно1)
    End Sub

    ''' <summary>
    ''' Runs on form load: places the split container, stacks the card image over the greeting label
    ''' on the left and puts the inputs on the right.
    ''' </summary>
    Sub Разложить() Handles Окно1.Load
        Окно1.Controls.Add(Двойная_панель1)
        ПанельОткрытка.Controls.AddRange({НадписьПоздравляю, РисунокОткрытки})
        РисунокОткрытки.Dock = DockStyle.Top
        ПанельОткрытка.Dock = DockStyle.Fill
        НадписьПоздравляю.Dock = DockStyle.Fill
        With Двойная_панель1
            .Dock = DockStyle.Fill
            .Panel1.Controls.Add(ПанельОткрытка)
            .Panel2.Controls.AddRange({КнопкаПечать, КнопкаПредварительный, КнопкаНастройкаПечати,
                ТекстКопий, Надпись3, ТекстЖеланий, Надпись2, ТекстПоздравляю, Надпись1})
            ' Each caption goes to the control at the same index in Panel2.Controls, so this order
            ' must follow the AddRange above; the empty strings clear the text boxes.
            Dim Подписи = {"Печать", "Предварительный просмотр", "Настройка печати", "", "Копий:", "", "Желаю:", "", "Поздравляю:"}
            For i = 0 To UBound(Подписи)
                ' With Top docking, the last-added control ends up uppermost, so Надпись1 shows
                ' first and КнопкаПечать last.
                .Panel2.Controls(i).Dock = DockStyle.Top
                .Panel2.Controls(i).Text = Подписи(i)
            Next
        End With
    End Sub

    Sub ПоказатьОткрытку() Handles ТекстПоздравляю.TextChanged, ТекстЖеланий.TextChanged
        НадписьПоздравляю.Text = ТекстПоздравляю.Text & vbLf & ТекстЖеланий.Text
    End Sub

    Sub НастроитьПечать() Handles КнопкаНастройкаПечати.Click
        Call New PageSetupDialog With {.Document = Окно_печати1}.ShowDialog()
    End Sub

    Sub Просмотреть() Handles КнопкаПредварительный.Click
        ' The controller that was set before the preview is put back afterwards, so Print keeps
        ' using it.
        Dim Контроллер = Окно_печати1.PrintController
        Call New PrintPreviewDialog With {.Document = Окно_печати1}.ShowDialog()
        Окно_печати1.PrintController = Контроллер
    End Sub

    Sub Напечатать() Handles КнопкаПечать.Click
        With Окно_печати1
            ' Val gives 0 for empty or non-numeric text, and Max lifts that to 1, so "" gives 1
            ' copy and "2" gives 2.
            .PrinterSettings.Copies = Math.Max(Val(ТекстКопий.Text), 1)
            .Print()
        End With
    End Sub

    Sub НарисоватьЛист(sender As Object, e As PrintPageEventArgs) Handles Окно_печати1.PrintPage
        e.Graphics.DrawString(НадписьПоздравляю.Text, НадписьПоздравляю.Font, Brushes.Black, e.MarginBounds)
    End Sub

End Module
