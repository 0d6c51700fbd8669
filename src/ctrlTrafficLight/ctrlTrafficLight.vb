Namespace ctrlTrafficLight
    Public Class ctrlTrafficLight
        ''' <summary>
        ''' Holds the last value set, which the getter returns as given.
        ''' </summary>
        Private _light As String

        ''' <summary>"RedLight", "YellowLight" or "GreenLight" lights that lamp and darkens the others.</summary>
        Public Property SwitchLight As String
            Get
                Return _light
            End Get
            Set(ByVal value As String)
                _light = value
                ' Each lamp lights only on an exact match. Any other value, Nothing included,
                ' darkens all three lamps.
                RedLight.BackColor = If(value = "RedLight", Color.Red, Color.DimGray)
                YellowLight.BackColor = If(value = "YellowLight", Color.Yellow, Color.DimGray)
                GreenLight.BackColor = If(value = "GreenLight", Color.Lime, Color.DimGray)
            End Set
        End Property
    End Class
End Namespace
