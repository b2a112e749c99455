' The picture that explains cheque printing; the callers set PictureBox1.Image.
Public Class print_guide

End Class
