Namespace My.Resources

    ''' <summary>
    ''' The pictures of Resources.resx. The files under Resources are blank placeholders.
    ''' </summary>
    Friend Module Resources

        Private ReadOnly resourceMan As New Global.System.Resources.ResourceManager("Clock_3._0_SE.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property Callsign_Map() As System.Drawing.Bitmap
            Get
                Return resourceMan.GetObject("Callsign_Map")
            End Get
        End Property

        Friend ReadOnly Property Clock_3_0_Background() As System.Drawing.Bitmap
            Get
                Return resourceMan.GetObject("Clock_3_0_Background")
            End Get
        End Property

        Friend ReadOnly Property Clock_3_0_Menu() As System.Drawing.Bitmap
            Get
                Return resourceMan.GetObject("Clock_3_0_Menu")
            End Get
        End Property

        Friend ReadOnly Property Time_Zones() As System.Drawing.Bitmap
            Get
                Return resourceMan.GetObject("Time_Zones")
            End Get
        End Property
    End Module
End Namespace
