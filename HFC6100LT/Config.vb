''' <summary>
''' Holds one register word of a BigConfig block: its device Address, its default InitValue,
''' ModValue as last read from the device, and IndataValue as edited or stored. WriteConfig sends
''' the word only while IndataValue and ModValue differ, and SaveFile stores IndataValue.
''' </summary>
Public Class Config
    Private _Name As String
    Private _Address As UInt16
    Private _InitValue As UInt16
    Private _ModValue As UInt16
    Private _IndataValue As UInt16

    Public Property Name() As String
        Get
            Return _Name
        End Get

        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public Property Address() As UInt16
        Get
            Return _Address
        End Get

        Set(ByVal value As UInt16)
            _Address = value
        End Set
    End Property

    Public Property InitValue() As UInt16
        Get
            Return _InitValue
        End Get

        Set(ByVal value As UInt16)
            _InitValue = value
        End Set
    End Property

    Public Property ModValue() As UInt16
        Get
            Return _ModValue
        End Get

        Set(ByVal value As UInt16)
            _ModValue = value
        End Set
    End Property

    Public Property IndataValue() As UInt16
        Get
            Return _IndataValue
        End Get
        Set(ByVal value As UInt16)
            _IndataValue = value
        End Set
    End Property
End Class
