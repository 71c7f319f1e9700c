'------------------------------------------------------------------------------
' Ressourcen des Programms (My.Resources)
' : Die Bilder sind leere Platzhalter, die Originalgrafiken fehlen.
'------------------------------------------------------------------------------
Namespace My.Resources

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("DRALEVIK.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property dralevik_schriftzug_final_10cm() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dralevik_schriftzug_final_10cm", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icon_zahnrad() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon_zahnrad", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property page_512() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("page_512", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
