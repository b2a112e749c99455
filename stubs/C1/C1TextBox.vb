' Stand-in for ComponentOne's C1.Win.C1Input.C1TextBox (can't be had): a TextBox with a bindable Value.
Namespace C1.Win.C1Input
    Public Class C1TextBox
        Inherits System.Windows.Forms.TextBox

        Private _value As Object = DBNull.Value

        Public Event ValueChanged As EventHandler

        <System.ComponentModel.Bindable(True)> _
        Public Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal v As Object)
                _value = v
                MyBase.Text = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString())
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class
End Namespace
