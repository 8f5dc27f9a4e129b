Namespace My.Resources

    'Questa classe è stata generata automaticamente dalla classe StronglyTypedResourceBuilder.
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di immagini.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Test_risposta_multipla.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property SydaRio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SydaRio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Test_sfondo1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Test_sfondo1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
