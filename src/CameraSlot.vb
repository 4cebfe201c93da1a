''' <summary>
''' The camera view control that Form1 places five of; nothing calls a member of its own.
''' </summary>
Friend Class CameraSlot
    Inherits System.Windows.Forms.UserControl

End Class
