Namespace My.Resources
    Friend Module Resources
        Friend ReadOnly Property pan5() As Global.System.Drawing.Bitmap
            Get
                Dim resourceMan As New Global.System.Resources.ResourceManager("control.Resources", GetType(Resources).Assembly)
                Return CType(resourceMan.GetObject("pan5"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
