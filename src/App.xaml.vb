''' <summary>
''' Declares the application class, which adds no members of its own here.
''' </summary>
Class App

End Class
