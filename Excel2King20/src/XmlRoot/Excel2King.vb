' Holds settings that XmlSerializer maps to and from XML. Each public String property is bound
' through XmlElementAttribute to a child element and keeps its text in a private backing field.
' The class has no logic of its own: callers deserialize a document into it and read the
' properties as plain text. Being declared Partial, any other Excel2King declaration in the
' XmlRoot namespace merges into this same type.
Imports Excel2King20
Imports System.Xml
Namespace Global.XmlRoot
Partial Public Class Excel2King
    ''' <summary>
    ''' When a document lacks this element, XmlSerializer does not call the setter, so the property
    ''' stays Nothing; readers should check for that before using it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("benodigd")> _
    Public Property benodigd() As String
        Get
            Return m_benodigd
        End Get
        Set
            m_benodigd = Value
        End Set
    End Property
    Private m_benodigd As String

    ''' <summary>
    ''' XML element names are case-sensitive, so the document must spell this element exactly as
    ''' "aantalSCales", capital C included, or the value is not picked up.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("aantalSCales")> _
    Public Property aantalSCales() As String
        Get
            Return m_aantalSCales
        End Get
        Set
            m_aantalSCales = Value
        End Set
    End Property
    Private m_aantalSCales As String

    <System.Xml.Serialization.XmlElementAttribute("species")> _
    Public Property species() As String
        Get
            Return m_species
        End Get
        Set
            m_species = Value
        End Set
    End Property
    Private m_species As String

    ''' <summary>
    ''' The file name is stored as given, with no path resolution or existence check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("excelfile")> _
    Public Property excelfile() As String
        Get
            Return m_excelfile
        End Get
        Set
            m_excelfile = Value
        End Set
    End Property
    Private m_excelfile As String

    <System.Xml.Serialization.XmlElementAttribute("sheet")> _
    Public Property sheet() As String
        Get
            Return m_sheet
        End Get
        Set(value As String)
            m_sheet = value
        End Set
    End Property
    Private m_sheet As String

    <System.Xml.Serialization.XmlElementAttribute("kingapp")> _
 Public Property kingapp() As String
        Get
            Return m_kingapp
        End Get
        Set(value As String)
            m_kingapp = value
        End Set
    End Property
    Private m_kingapp As String

    <System.Xml.Serialization.XmlElementAttribute("datafile")> _
Public Property datafile() As String
        Get
            Return m_datafile
        End Get
        Set(value As String)
            m_datafile = value
        End Set
    End Property
    Private m_datafile As String

    <System.Xml.Serialization.XmlElementAttribute("kingjobadmincode")> _
Public Property kingjobadmincode() As String
        Get
            Return m_kingjobadmincode
        End Get
        Set(value As String)
            m_kingjobadmincode = value
        End Set
    End Property
    Private m_kingjobadmincode As String

    ''' <summary>
    ''' Kept as a String, so leading zeros survive a round trip; a caller needing a number must
    ''' parse it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("kingjobnr")> _
Public Property kingjobnr() As String
        Get
            Return m_kingjobnr
        End Get
        Set(value As String)
            m_kingjobnr = value
        End Set
    End Property
    Private m_kingjobnr As String

    <System.Xml.Serialization.XmlElementAttribute("kingjobfile")> _
Public Property kingjobfile() As String
        Get
            Return m_kingjobfile
        End Get
        Set(value As String)
            m_kingjobfile = value
        End Set
    End Property
    Private m_kingjobfile As String
End Class
End Namespace
