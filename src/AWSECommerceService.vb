Imports System.Web.Services.Description
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.amazon.webservices

    ''' <summary>
    ''' Web reference to the product-search SOAP service, with its one operation ItemSearch.
    ''' </summary>
    <System.Web.Services.WebServiceBindingAttribute(Name:="AWSECommerceServiceBinding", [Namespace]:=AWSECommerceService.Xmlns)> _
    Partial Public Class AWSECommerceService
        Inherits SoapHttpClientProtocol

        ''' <summary>
        ''' The namespace of every request and response element; the XmlType and XmlElement
        ''' attributes below all use it, so response elements in any other namespace are not matched
        ''' to these classes.
        ''' </summary>
        Public Const Xmlns As String = "http://webservices.amazon.com/AWSECommerceService/2011-08-01"

        Public Sub New()
            ' Only a starting value: SearchOnline overwrites Url before each call with the URL
            ' setting picked by the locale.
            Me.Url = My.Settings.dvdCollector1_com_amazon_webservices_AWSECommerceService
        End Sub

        ''' <summary>
        ''' Document/literal with a bare parameter style, so the ItemSearch object itself is
        ''' serialized as the single body element and the body of the reply is read back as
        ''' ItemSearchResponse.
        ''' </summary>
        <SoapDocumentMethodAttribute("http://soap.amazon.com/ItemSearch", Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Bare)> _
        Public Function ItemSearch(<XmlElementAttribute("ItemSearch", [Namespace]:=Xmlns)> ByVal ItemSearch1 As ItemSearch) As <XmlElementAttribute("ItemSearchResponse", [Namespace]:=Xmlns)> ItemSearchResponse
            ' Invoke serializes the argument, posts it and returns the deserialized results, with
            ' the return value at index 0; a SOAP fault or a failed connection surfaces here as an
            ' exception.
            Dim results() As Object = Me.Invoke("ItemSearch", New Object() {ItemSearch1})
            Return CType(results(0), ItemSearchResponse)
        End Function
    End Class

    <XmlTypeAttribute([Namespace]:=AWSECommerceService.Xmlns)> _
    Partial Public Class ItemSearch
        Public SubscriptionId As String
        Public AssociateTag As String
        ''' <summary>
        ''' Serialized as repeated Request elements with no wrapper, so one ItemSearch can carry
        ''' several requests.
        ''' </summary>
        <XmlElementAttribute("Request")> Public Request() As ItemSearchRequest
    End Class

    <XmlTypeAttribute([Namespace]:=AWSECommerceService.Xmlns)> _
    Partial Public Class ItemSearchRequest
        Public Keywords As String
        Public SearchIndex As String
    End Class

    <XmlTypeAttribute([Namespace]:=AWSECommerceService.Xmlns)> _
    Partial Public Class ItemSearchResponse
        ''' <summary>
        ''' Null when the response has no Items element, which is why SearchOnline substitutes an
        ''' empty array.
        ''' </summary>
        <XmlElementAttribute("Items")> Public Items() As Items
    End Class

    <XmlTypeAttribute([Namespace]:=AWSECommerceService.Xmlns)> _
    Partial Public Class Items
        ''' <summary>
        ''' Also null when an Items element holds no Item, so callers check it before use.
        ''' </summary>
        <XmlElementAttribute("Item")> Public Item() As Item
    End Class

    <XmlTypeAttribute([Namespace]:=AWSECommerceService.Xmlns)> _
    Partial Public Class Item
        Public ASIN As String
        Public ItemAttributes As ItemAttributes
    End Class

    <XmlTypeAttribute([Namespace]:=AWSECommerceService.Xmlns)> _
    Partial Public Class ItemAttributes
        ''' <summary>
        ''' Each Actor element becomes one array entry; SearchOnline joins them with ", " before
        ''' storing.
        ''' </summary>
        <XmlElementAttribute("Actor")> Public Actor() As String
        <XmlElementAttribute("Director")> Public Director() As String
        Public ReleaseDate As String
        Public Studio As String
        Public Title As String
    End Class
End Namespace
