' Stand-in for the network settings of the Ozeki VoIP SDK, which cannot be had here. The stand-in sends
' nothing over the network, so the NAT setting is only kept with the line's configuration.
Namespace Ozeki.Network

    Public Class NatConfiguration
        Public Property AutoDetect As Boolean
    End Class

End Namespace
