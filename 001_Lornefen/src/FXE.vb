''' <summary>
''' Les cours XE que invest/XElive (ListBox1-3) et investXE (TextBox1-3) y inscrivent.
''' </summary>
Public Class FXE

End Class
