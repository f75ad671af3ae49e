Namespace My.Resources

    Partial Public Module Resources

        Public ReadOnly Property Wave_both() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wave_both", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property Wave_now() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wave_now", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
