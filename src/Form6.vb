' Loading indicator: Form1 owns it and shows it while a page loads.
Public Class Form6
End Class
