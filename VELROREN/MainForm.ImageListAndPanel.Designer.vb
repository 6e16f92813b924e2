Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ImageShapeList As System.Windows.Forms.ImageList
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
