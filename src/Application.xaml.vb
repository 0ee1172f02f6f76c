''' <summary>
''' Declares the application class, which defines no members of its own.
''' </summary>
Class Application

End Class
