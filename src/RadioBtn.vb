''' <summary>
''' A RadioButton subclass that only adds a toolbox icon attribute.
''' </summary>
<System.Drawing.ToolboxBitmap("C:\Documents\VisualStudioProjects\MyControls\MyControls\Resources\RadioBtn.bmp")>
Public Class RadioBtn
    Inherits RadioButton
End Class
