Partial Class FrmNotaFiscalConsulta
    Inherits System.Windows.Forms.Form

End Class
