Imports System.Xml.Serialization

''' <summary>
''' The XML document a mail is stored as (Helpers.SerializeMailMessage / DeserializeMailMessage),
''' written and read by XmlSerializer: one element per property, each list as repeated elements
''' inside its parent.
''' </summary>
Namespace XMLMail

    ''' <summary>
    ''' Each field, Timestamp included, is plain text to XmlSerializer, so no date or number format
    ''' is checked here. The five list holders start as Nothing, which XmlSerializer writes as no
    ''' element at all. A document without the element also reads back as Nothing, so readers must
    ''' test for it.
    ''' </summary>
    Public Class Message
        Public Property Message_ID As String
        Public Property Direction As String
        Public Property Timestamp As String
        Public Property From_address As String
        Public Property From_name As String
        Public Property Reply_to_address As String
        Public Property Recipients As Recipients
        Public Property Cc_recipients As Cc_recipients
        Public Property Bcc_recipients As Bcc_recipients
        Public Property Subject As String
        Public Property Body_type As String
        Public Property Body As String
        Public Property BodyHTML As String
        Public Property Alternate_view As Alternate_view
        Public Property Attachments As Attachments
    End Class

    Public Class Recipients
        ''' <summary>
        ''' The XML carries this element name, not the property name. Renaming it here would leave
        ''' lists written under the old name unread, and the same holds for the other list
        ''' properties.
        ''' </summary>
        <XmlElement("Recipient")>
        Public Property Recipient As New List(Of Recipient)
    End Class

    Public Class Recipient
        Public Property To_address As String
        Public Property To_name As String
    End Class

    Public Class Cc_recipients
        <XmlElement("Cc_recipient")>
        Public Property Cc_recipient As New List(Of Cc_recipient)
    End Class

    Public Class Cc_recipient
        Public Property Cc_to_address As String
        Public Property Cc_to_name As String
    End Class

    Public Class Bcc_recipients
        <XmlElement("Bcc_recipient")>
        Public Property Bcc_recipient As New List(Of Bcc_recipient)
    End Class

    Public Class Bcc_recipient
        Public Property Bcc_to_address As String
        Public Property Bcc_to_name As String
    End Class

    Public Class Alternate_view
        Public Property Content_type As String
        Public Property Html_text As String
        ''' <summary>
        ''' Unlike the holders on Message, this one is created with the object, so an Alternate_view
        ''' always writes a Linked_resources element, which is empty when there are no resources.
        ''' </summary>
        Public Property Linked_resources As New Linked_resources
    End Class

    Public Class Linked_resources
        <XmlElement("Linked_resource")>
        Public Property Linked_resource As New List(Of Linked_resource)
    End Class

    Public Class Linked_resource
        Public Property File_id As String
        Public Property File_type As String
        ''' <summary>
        ''' This is a Long, while Attachment keeps File_size as a string, so text here that is not a
        ''' whole number makes XmlSerializer throw on read, whereas Attachment's File_size accepts
        ''' any text.
        ''' </summary>
        Public Property File_size As Long
        Public Property File_data_base64 As String
    End Class

    Public Class Attachments
        <XmlElement("Attachment")>
        Public Property Attachment As New List(Of Attachment)
    End Class

    Public Class Attachment
        Public Property Filename As String
        Public Property Mime As String
        Public Property Content_base64 As String
        Public Property File_size As String
        Public Property Content_ID As String
    End Class

End Namespace
