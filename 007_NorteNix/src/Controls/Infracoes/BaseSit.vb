' Declares an empty base control for the Infracoes controls, deriving from prBaseControl.
Namespace Controls.Infracoes
Public Class BaseSit
   Inherits prBaseControl

End Class
End Namespace
