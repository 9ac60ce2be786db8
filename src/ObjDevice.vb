''' <summary>
''' Holds seven text values describing one device, each exposed through a read/write property backed
''' by its own private field, with no behaviour beyond storing and returning them.
''' </summary>
Public Class ObjDevice
    ''' <summary>
    ''' Fields have no initializer, so each property returns Nothing until its setter is first
    ''' called.
    ''' </summary>
    Private m_MAC As String
    Private m_SerialNum As String
    Private m_IPAddress As String
    Private m_Gateway As String
    Private m_Subnet As String
    Private m_Firmware As String
    Private m_Model As String
    ''' <summary>
    ''' Every setter stores the value exactly as given, with no trimming, parsing or format check,
    ''' so Nothing and empty strings are kept unchanged.
    ''' </summary>
    Property MAC() As String
        Get
            Return m_MAC
        End Get
        Set(ByVal value As String)
            m_MAC = value
        End Set
    End Property
    Property SerialNum() As String
        Get
            Return m_SerialNum
        End Get
        Set(ByVal value As String)
            m_SerialNum = value
        End Set
    End Property
    ''' <summary>
    ''' The address values are plain strings, not parsed addresses, so code comparing or computing
    ''' with them has to convert them first.
    ''' </summary>
    Property IPAddress() As String
        Get
            Return m_IPAddress
        End Get
        Set(ByVal value As String)
            m_IPAddress = value
        End Set
    End Property
    Property Gateway() As String
        Get
            Return m_Gateway
        End Get
        Set(ByVal value As String)
            m_Gateway = value
        End Set
    End Property
    Property Subnet() As String
        Get
            Return m_Subnet
        End Get
        Set(ByVal value As String)
            m_Subnet = value
        End Set
    End Property
    Property Firmware() As String
        Get
            Return m_Firmware
        End Get
        Set(ByVal value As String)
            m_Firmware = value
        End Set
    End Property
    Property Model() As String
        Get
            Return m_Model
        End Get
        Set(ByVal value As String)
            m_Model = value
        End Set
    End Property
End Class
