''' <summary>The wait form giris shows while a shift command runs; the login writes its step into LabelControl1.</summary>
Public Class WaitForm3
    Inherits WaitForm2
End Class
