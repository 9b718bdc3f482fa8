' Stand-in for the third-party IPv4 address box that no registry serves: a control in which the
' user types an IPv4 address, with only the members that QuanoVex uses.
Public Class IPv4AddressTextBox
    Inherits UserControl

    Private ReadOnly Box As New TextBox With {.BorderStyle = BorderStyle.None, .Width = 130}

    Public Sub New()
        Controls.Add(Box)
    End Sub

    ' The address as typed.
    Public Overrides Property Text As String
        Get
            Return Box.Text
        End Get
        Set(value As String)
            Box.Text = value
        End Set
    End Property

    ' The typed address, or Nothing while what is typed is not an address.
    Public Property IPAddress As System.Net.IPAddress
        Get
            Dim address As System.Net.IPAddress = Nothing
            System.Net.IPAddress.TryParse(Box.Text, address)
            Return address
        End Get
        Set(value As System.Net.IPAddress)
            Box.Text = If(value Is Nothing, "", value.ToString())
        End Set
    End Property
End Class
