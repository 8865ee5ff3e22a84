' Declares the App class with no members, fields or startup logic of its own.
Namespace FileFlushPro
Class App
End Class
End Namespace
