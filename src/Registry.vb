''' <summary>
''' A sealed class exposing one shared, writable Instance field, which is Nothing until assigned.
''' </summary>
Friend NotInheritable Class Registry
    Friend Shared Instance As Registry
End Class
