' Declares a Windows Forms form that adds no members beyond Form.
Namespace Util.Forms
''' <summary>
''' Friend access keeps it visible only inside its own assembly.
''' </summary>
Friend Class ImagensParametros
    Inherits System.Windows.Forms.Form
End Class
End Namespace
