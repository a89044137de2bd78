' Defines data holders nested in the creascadenze form: a receiver class whose properties wrap
' private string fields for contact and locality data, a one-field value structure, and a
' receivers class of auto-implemented string properties that covers a full receiver record. The
' receiver and receivers types share ten property names with the same String type, from
' distribution zone through fiscal code, so values can be copied between them name for name. None
' of the types holds logic beyond storing values.
Imports System.Text.Json
Imports System.Text.Json.Serialization
Imports System.Web
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports GarbeTo.garbetoFirebase

Partial Public Class creascadenze
    Inherits System.Windows.Forms.Form

    Partial Public Class receiver
        ''' <summary>
        ''' Backing fields start as Nothing, so each getter below returns Nothing rather than an
        ''' empty string until its setter runs.
        ''' </summary>
        Private _receiver_city As String
        Private _receiver_country As String
        Private _receiver_distributionzone As String
        Private _receiver_email As String
        Private _receiver_fax As String
        Private _receiver_fiscalcode As String
        Private _receiver_fraction As String
        Private _receiver_mobilephone As String
        Private _receiver_phone As String
        Private _receiver_province As String

        ''' <summary>
        ''' The setter stores the value exactly as given, with no trimming, length check or null
        ''' check, so empty strings and Nothing pass through unchanged. The same holds for every
        ''' property in this class.
        ''' </summary>
        Public Property receiver_distributionzone As String
            Get
                Return _receiver_distributionzone
            End Get
            Set(value As String)
                _receiver_distributionzone = value
            End Set
        End Property

        Public Property receiver_city As String
            Get
                Return _receiver_city
            End Get
            Set(value As String)
                _receiver_city = value
            End Set
        End Property

        Public Property receiver_province As String
            Get
                Return _receiver_province
            End Get
            Set(value As String)
                _receiver_province = value
            End Set
        End Property

        Public Property receiver_fraction As String
            Get
                Return _receiver_fraction
            End Get
            Set(value As String)
                _receiver_fraction = value
            End Set
        End Property

        Public Property receiver_country As String
            Get
                Return _receiver_country
            End Get
            Set(value As String)
                _receiver_country = value
            End Set
        End Property

        Public Property receiver_phone As String
            Get
                Return _receiver_phone
            End Get
            Set(value As String)
                _receiver_phone = value
            End Set
        End Property

        Public Property receiver_mobilephone As String
            Get
                Return _receiver_mobilephone
            End Get
            Set(value As String)
                _receiver_mobilephone = value
            End Set
        End Property

        Public Property receiver_fax As String
            Get
                Return _receiver_fax
            End Get
            Set(value As String)
                _receiver_fax = value
            End Set
        End Property

        Public Property receiver_email As String
            Get
                Return _receiver_email
            End Get
            Set(value As String)
                _receiver_email = value
            End Set
        End Property

        Public Property receiver_fiscalcode As String
            Get
                Return _receiver_fiscalcode
            End Get
            Set(value As String)
                _receiver_fiscalcode = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' As a Structure this is a value type: assigning or passing it copies codab, and a new
    ''' instance has codab equal to 0.
    ''' </summary>
    Public Structure abilitPat
        ''' <summary>
        ''' Dim inside a Structure declares a Public field, so callers read and write codab
        ''' directly.
        ''' </summary>
        Dim codab As Integer
    End Structure

    ''' <summary>
    ''' Holds one receiver record as auto-implemented properties. Unlike receiver, it declares no
    ''' explicit backing fields, and each property starts as Nothing.
    ''' </summary>
    Public Class receivers
        ''' <summary>
        ''' All properties are String, including zip code, house number and phone numbers, so
        ''' leading zeros and non-digit characters are kept as entered.
        ''' </summary>
        Public Property import_key As String
        Public Property receiver_type As String
        Public Property receiver_name As String
        Public Property receiver_surname As String
        Public Property receiver_company_name As String
        Public Property receiver_additional_data As String
        Public Property receiver_ref As String
        Public Property receiver_address_type As String
        Public Property receiver_building As String
        Public Property receiver_dug As String
        Public Property receiver_address1 As String
        Public Property receiver_address2 As String
        Public Property receiver_housenumber As String
        Public Property receiver_zipcode As String
        Public Property receiver_postbox_number As String
        Public Property receiver_postbox_office As String
        ''' <summary>
        ''' From here to receiver_fiscalcode the names match the receiver class property for
        ''' property, which lets code map the two types by name.
        ''' </summary>
        Public Property receiver_distributionzone As String
        Public Property receiver_city As String
        Public Property receiver_province As String
        Public Property receiver_fraction As String
        Public Property receiver_country As String
        Public Property receiver_phone As String
        Public Property receiver_mobilephone As String
        Public Property receiver_fax As String
        Public Property receiver_email As String
        Public Property receiver_fiscalcode As String
    End Class
End Class
