Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports System.Drawing.Printing.PrintDocument
Imports System.Drawing.Printing.PrinterSettings
Imports System.Drawing.Text


Partial Module CodeAlg

    ''' <summary>
    ''' Handles clauses bind to these WithEvents fields by name, so renaming one silently unhooks
    ''' its handlers. Assigning a new object to a field moves the handlers from the old object to
    ''' the new one.
    ''' </summary>
    Public WithEvents Окно10Окно10 As Form = New Form
    Public WithEvents Окно10Надпись10 As Label = New Label
    Public WithEvents Окно10Надпись20 As Label = New Label
    Public WithEvents Окно10ПанельОткрытка0 As Panel = New Panel
    Public WithEvents Окно10ТекстЖеланий0 As TextBox = New TextBox
    Public WithEvents Окно10Двойная_панель10 As SplitContainer = New SplitContainer
    Public WithEvents Окно10Окно_печати10 As PrintDocument = New PrintDocument
    Public WithEvents Окно10Надпись30 As Label = New Label
    Public WithEvents Окно10ТекстКопий0 As TextBox = New TextBox
    Public WithEvents Окно10КнопкаНастройкаПечати0 As Button = New Button
    Public WithEvents Окно10КнопкаПредварительный0 As Button = New Button
    Public WithEvents Окно10КнопкаПечать0 As Button = New Button
    Public WithEvents Окно10ТекстПоздравляю0 As TextBox = New TextBox
    Public WithEvents Окно10РисунокОткрытки0 As PictureBox = New PictureBox
    Public WithEvents Окно10НадписьПоздравляю0 As Label = New Label

    ''' <summary>
    ''' The helper objects have a form instance of their own, kept apart from Окно10Окно10.
    ''' </summary>
    Public WithEvents _Полезные_объекты0_Полезные_объекты0 As Form = New Form
    ''' <summary>
    ''' Each name argument is the field's middle part with spaces for underscores, as in "_Экран"
    ''' for _Полезные_объекты0_Экран0.
    ''' </summary>
    Public WithEvents _Полезные_объекты0_Экран0 As PoleznieObj = New PoleznieObj("_Экран")
    Public WithEvents _Полезные_объекты0_Файлы_и_папки0 As PoleznieObj = New PoleznieObj("_Файлы и папки")
    Public WithEvents _Полезные_объекты0_Прерывания0 As PoleznieObj = New PoleznieObj("_Прерывания")
    Public WithEvents _Полезные_объекты0_Система0 As PoleznieObj = New PoleznieObj("_Система")
    Public WithEvents _Полезные_объекты0_Реестр0 As PoleznieObj = New PoleznieObj("_Реестр")
    Public WithEvents _Полезные_объекты0_Вызвать_событие0 As PoleznieObj = New PoleznieObj("_Вызвать событие")
    Public WithEvents _Полезные_объекты0_Текст0 As PoleznieObj = New PoleznieObj("_Текст")
    Public WithEvents _Полезные_объекты0_Показать_сообщение0 As PoleznieObj = New PoleznieObj("_Показать сообщение")
    Public WithEvents _Полезные_объекты0_Дата0 As PoleznieObj = New PoleznieObj("_Дата")
    Public WithEvents _Полезные_объекты0_Расширенные_возможности0 As PoleznieObj = New PoleznieObj("_Расширенные возможности")

End Module
