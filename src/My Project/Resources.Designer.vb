Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  Classe de ressource fortement typée, pour accéder aux images du programme.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("CalculMental.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Image de l'ardoise, derrière LabelArdoise.
        '''</summary>
        Friend ReadOnly Property ardoise() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ardoise"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
