Namespace My.Resources

    ''' <summary>
    ''' The sound clips that the soundboard's buttons play, read from Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Applause() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Applause")
            End Get
        End Property

        Friend ReadOnly Property blank2() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("blank2")
            End Get
        End Property

        Friend ReadOnly Property ClockTick2() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("ClockTick2")
            End Get
        End Property

        Friend ReadOnly Property ThankYouComeAgain() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("ThankYouComeAgain")
            End Get
        End Property

        Friend ReadOnly Property SeeYouInHell() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SeeYouInHell")
            End Get
        End Property

        Friend ReadOnly Property Cricket() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Cricket")
            End Get
        End Property

        Friend ReadOnly Property Bell() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Bell")
            End Get
        End Property

        Friend ReadOnly Property Buzzer() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Buzzer")
            End Get
        End Property

        Friend ReadOnly Property Foghorn() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Foghorn")
            End Get
        End Property

        Friend ReadOnly Property Coins() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Coins")
            End Get
        End Property

        Friend ReadOnly Property Jeopardy() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Jeopardy")
            End Get
        End Property
    End Module
End Namespace
