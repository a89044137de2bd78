' Declares, inside the iscrdup class, a value-type structure holding one integer field.
Imports System.Data.OleDb
Imports HtmlAgilityPack
Imports Newtonsoft.Json
Imports MySql.Data.MySqlClient
Imports System.Reactive.Linq


Partial Public Class iscrdup


    Structure abilitPat
        Dim codab As Integer
    End Structure


End Class
