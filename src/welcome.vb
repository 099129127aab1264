''' <summary>
''' The splash that Main_Load shows; Main's Timer1 closes it about 3 s later.
''' </summary>
Public Class welcome
End Class
