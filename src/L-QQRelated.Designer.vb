Partial Class L_QQ相关
    Inherits System.Windows.Forms.Form

End Class
