Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up the pictures of My Project\Resources.resx.
    '''</summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Wii_Unscrambler_GUI.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Looks up the side picture of the main window.
        '''</summary>
        Friend ReadOnly Property unscramblerGUI() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("unscramblerGUI"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
