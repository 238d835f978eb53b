Partial Class FormCheckPrint
    Inherits System.Windows.Forms.Form

End Class
