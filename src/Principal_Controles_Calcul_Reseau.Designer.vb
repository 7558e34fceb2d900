Partial Class Principal
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label184 As System.Windows.Forms.Label

End Class
