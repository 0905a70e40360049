''' <summary>
''' One element of the Zip operation's result, in the service's XML namespace.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://LorsarixRM.developer/")>  _
Public Class xmlClass
End Class
