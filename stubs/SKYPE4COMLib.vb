' Stand-in for the chat client's automation library: the user status, the profile and the client
' program. Each request writes one line to standard output.
Namespace SKYPE4COMLib

    Public Enum TUserStatus
        cusOnline
        cusAway
        cusDoNotDisturb
        cusInvisible
        cusOffline
    End Enum

    Public Class Profile

        Private mood As String

        Public Property MoodText As String
            Get
                Return mood
            End Get
            Set(ByVal value As String)
                mood = value
                System.Console.WriteLine("Mood text: " & value)
            End Set
        End Property

    End Class

    Public Class Client

        Public Sub Start(ByVal flag1 As Boolean, ByVal flag2 As Boolean)
            System.Console.WriteLine("Client start: " & flag1 & ", " & flag2)
        End Sub

        Public Sub Shutdown()
            System.Console.WriteLine("Client shutdown")
        End Sub

    End Class

End Namespace
