''' <summary>
''' A GroupBox subclass that only adds a toolbox icon attribute.
''' </summary>
<System.Drawing.ToolboxBitmap("C:\Documents\VisualStudioProjects\MyControls\MyControls\Resources\GroupBox.bmp")>
Public Class GrpBox
    Inherits GroupBox

End Class
