' Stand-in for the chat client's automation library: the control that the form hosts. It keeps the
' status and mood text it is given and writes one line to standard output for each request.
Namespace AxSKYPE4COMLib

    Public Class AxSkype
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private status As SKYPE4COMLib.TUserStatus

        Public Event CommandEvent(ByVal sender As System.Object, ByVal e As _ISkypeEvents_CommandEvent)

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public ReadOnly Property CurrentUserProfile As New SKYPE4COMLib.Profile

        Public ReadOnly Property Client As New SKYPE4COMLib.Client

        Public Property CurrentUserStatus As SKYPE4COMLib.TUserStatus
            Get
                Return status
            End Get
            Set(ByVal value As SKYPE4COMLib.TUserStatus)
                status = value
                System.Console.WriteLine("Status: " & value.ToString())
            End Set
        End Property

        Public Sub SendMessage(ByVal contact As String, ByVal text As String)
            System.Console.WriteLine("Message to " & contact & ": " & text)
        End Sub

        Public Sub PlaceCall(ByVal contact As String)
            System.Console.WriteLine("Call to " & contact)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

    ' Stand-in for the chat client's automation library: the arguments of its CommandEvent.
    Public Class _ISkypeEvents_CommandEvent
    End Class

End Namespace
