''' <summary>
''' Holds one public name string, given to the constructor.
''' </summary>
Class PoleznieObj
    Public Имя As String
    Sub New(Имя As String)
        Me.Имя = Имя
    End Sub
End Class
