Class runF
    Inherits Form
End Class

Class runLb
    Inherits Label
End Class

Class runT
    Inherits TextBox
End Class

Class runB
    Inherits Button
End Class

Class runP
    Inherits Panel
End Class

Class runDP
    Inherits SplitContainer
End Class

Class runPb
    Inherits PictureBox
End Class

Class runPrD
    Inherits PrintDocument
End Class

Class PoleznieObj
    Public Имя As String
    Sub New(Имя As String)
        Me.Имя = Имя
    End Sub
End Class
