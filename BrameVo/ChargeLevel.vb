''' <summary>
''' An empty class that declares no members, state or behavior.
''' </summary>
Friend Class ChargeLevel

End Class
