'The pictures are blank placeholders in Resources.resx, each sized as its picture box.
Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Boltz_2005.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Boltzmann() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Boltzmann"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Eq_vd() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Eq_vd"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
