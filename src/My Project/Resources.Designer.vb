'------------------------------------------------------------------------------
' Strongly typed access to the images in Resources.resx.
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("CE_Calc_Design.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Circular_Curve6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Circular_Curve6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Inclined_Stadia_Distance6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Inclined_Stadia_Distance6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Prinenia_New_Website_logo_TM() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Prinenia_New_Website_logo_TM"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sag_Vertical_Curve6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sag_Vertical_Curve6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Spiral_Curve6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Spiral_Curve6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tangent_Offset6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tangent_Offset6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Topo_Survey6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Topo_Survey6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vertical_Curve6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Vertical_Curve6"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
