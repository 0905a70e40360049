Imports TorviRix.src
Namespace Global.TorviRix
Partial Class AirAvailRQ
End Class
End Namespace
