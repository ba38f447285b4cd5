' Declares, as module-level fields, the controls of the form Окно1 along with a PrintDocument and
' a set of PoleznieObj instances, so any code in the module can reach them by name. Each field is
' created by its own initializer when the module is first used. Because every field is declared
' WithEvents, event procedures can attach to these objects with Handles clauses.
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports System.Drawing.Printing.PrintDocument
Imports System.Drawing.Printing.PrinterSettings
Imports System.Drawing.Text


Partial Module CodeAlg

    ''' <summary>
    ''' Because this field is WithEvents, assigning it a new form moves any Handles-bound procedures
    ''' from the old instance to the new one.
    ''' </summary>
    Public WithEvents Окно1 As Form = New Form
    Public WithEvents Надпись1 As Label = New Label
    Public WithEvents Надпись2 As Label = New Label
    Public WithEvents ПанельОткрытка As Panel = New Panel
    Public WithEvents ТекстЖеланий As TextBox = New TextBox
    Public WithEvents Двойная_панель1 As SplitContainer = New SplitContainer
    ''' <summary>
    ''' A PrintDocument draws nothing by itself; the page content comes from a PrintPage handler
    ''' bound to this field.
    ''' </summary>
    Public WithEvents Окно_печати1 As PrintDocument = New PrintDocument
    Public WithEvents Надпись3 As Label = New Label
    Public WithEvents ТекстКопий As TextBox = New TextBox
    Public WithEvents КнопкаНастройкаПечати As Button = New Button
    Public WithEvents КнопкаПредварительный As Button = New Button
    Public WithEvents КнопкаПечать As Button = New Button
    Public WithEvents ТекстПоздравляю As TextBox = New TextBox
    Public WithEvents РисунокОткрытки As PictureBox = New PictureBox
    Public WithEvents НадписьПоздравляю As Label = New Label

    ''' <summary>
    ''' The helper objects have a form instance of their own, kept apart from Окно1.
    ''' </summary>
    Public WithEvents _Полезные_объекты As Form = New Form
    ''' <summary>
    ''' Each name argument is the field's name with spaces for underscores, as in "_Вызвать событие"
    ''' for _Вызвать_событие.
    ''' </summary>
    Public WithEvents _Экран As PoleznieObj = New PoleznieObj("_Экран")
    Public WithEvents _Файлы_и_папки As PoleznieObj = New PoleznieObj("_Файлы и папки")
    Public WithEvents _Прерывания As PoleznieObj = New PoleznieObj("_Прерывания")
    Public WithEvents _Система As PoleznieObj = New PoleznieObj("_Система")
    Public WithEvents _Реестр As PoleznieObj = New PoleznieObj("_Реестр")
    Public WithEvents _Вызвать_событие As PoleznieObj = New PoleznieObj("_Вызвать событие")
    Public WithEvents _Текст As PoleznieObj = New PoleznieObj("_Текст")
    Public WithEvents _Показать_сообщение As PoleznieObj = New PoleznieObj("_Показать сообщение")
    Public WithEvents _Дата As PoleznieObj = New PoleznieObj("_Дата")
    ''' <summary>
    ''' Each of the ten PoleznieObj fields is built with New, so no two of them share an instance.
    ''' </summary>
    Public WithEvents _Расширенные_возможности As PoleznieObj = New PoleznieObj("_Расширенные возможности")

End Module
