Partial Class TypeFuncMsgForm
    Inherits System.Windows.Forms.Form

End Class
