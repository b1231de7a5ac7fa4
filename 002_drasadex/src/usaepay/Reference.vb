Option Strict On
Option Explicit On


Namespace usaepay
    
    ''' <summary>
    ''' The credentials sent with gateway calls, typed for SOAP in the urn:usaepay namespace.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class ueSecurityToken
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private clientIPField As String

        Private pinHashField As ueHash

        Private sourceKeyField As String

        ''' <summary>
        ''' This is nillable for the XML serializer, unlike PinHash and SourceKey.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClientIP() As String
            Get
                Return Me.clientIPField
            End Get
            Set
                Me.clientIPField = value
                ' Setters raise PropertyChanged on every assignment, even when the value is
                ' unchanged.
                Me.RaisePropertyChanged("ClientIP")
            End Set
        End Property

        Public Property PinHash() As ueHash
            Get
                Return Me.pinHashField
            End Get
            Set
                Me.pinHashField = value
                Me.RaisePropertyChanged("PinHash")
            End Set
        End Property

        Public Property SourceKey() As String
            Get
                Return Me.sourceKeyField
            End Get
            Set
                Me.sourceKeyField = value
                Me.RaisePropertyChanged("SourceKey")
            End Set
        End Property

        ''' <summary>
        ''' VB creates the PropertyChangedEvent backing field that RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the handler first keeps a handler removed after the check from causing a
            ' call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The hash carried in ueSecurityToken.PinHash.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ueHash
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private hashValueField As String

        Private seedField As String

        Private typeField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HashValue() As String
            Get
                Return Me.hashValueField
            End Get
            Set
                Me.hashValueField = value
                Me.RaisePropertyChanged("HashValue")
            End Set
        End Property

        ''' <summary>
        ''' Like HashValue, Seed may be sent as nil, while Type is not marked nillable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Seed() As String
            Get
                Return Me.seedField
            End Get
            Set
                Me.seedField = value
                Me.RaisePropertyChanged("Seed")
            End Set
        End Property

        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler is taken into a local before the null check for the same reason as in
            ' ueSecurityToken.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
