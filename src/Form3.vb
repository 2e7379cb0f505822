' Progress window of the URL-list optimisation; Form1 sets its label and bar.
Public Class Form3
End Class
