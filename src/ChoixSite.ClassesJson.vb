' Declares nested plain data classes that mirror a JSON search response, with one property per
' expected key so the whole tree can be filled in one pass. The root Example holds a SearchResult,
' whose Items array carries each result; every Item branches into images, descriptive ItemInfo and
' Offers listings. The classes hold no logic and share no state; they only give callers typed
' paths such as Example.SearchResult.Items(i).ItemInfo.Title.DisplayValue. Any property never
' assigned stays Nothing, or 0 for Integer, so readers must check each level before dereferencing.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Imaging
Imports System.Security.Cryptography
Imports Microsoft.Web.WebView2.Core
Imports System.Net.Http

Partial Public Class ChoixSite
    Inherits Form

#Region "Classes json"

    ''' <summary>
    ''' Groups three image sizes; each size class holds only a URL, so reaching an address takes
    ''' Images.Primary.Large.URL, three steps below Images.
    ''' </summary>
    Public Class Primary
        Public Property Large As Large
        Public Property Medium As Medium
        Public Property Small As Small
    End Class

    Public Class Images
        Public Property Primary As Primary
        ''' <summary>
        ''' Elements are typed Object, so their contents have no compile-time shape and must be
        ''' inspected at run time.
        ''' </summary>
        Public Property Variants() As Object()
    End Class

    ''' <summary>
    ''' Brand, Manufacturer, Binding, ProductGroup, PublicationDate, AudienceRating, ReleaseDate and
    ''' Title all repeat the same three strings: a display text, its label and a locale.
    ''' </summary>
    Public Class Brand
        Public Property DisplayValue As String
        Public Property Label As String
        Public Property Locale As String
    End Class

    Public Class Contributor
        Public Property Locale As String
        Public Property Name As String
        Public Property Role As String
        Public Property RoleType As String
    End Class

    Public Class Manufacturer
        Public Property DisplayValue As String
        Public Property Label As String
        Public Property Locale As String
    End Class

    Public Class ByLineInfo
        Public Property Brand As Brand
        ''' <summary>
        ''' Can hold several contributors, each with its own role strings; when unassigned it is
        ''' Nothing rather than an empty array.
        ''' </summary>
        Public Property Contributors() As Contributor()
        Public Property Manufacturer As Manufacturer
    End Class

    Public Class Binding
        Public Property DisplayValue As String
        Public Property Label As String
        Public Property Locale As String
    End Class

    Public Class ProductGroup
        Public Property DisplayValue As String
        Public Property Label As String
        Public Property Locale As String
    End Class

    Public Class Classifications
        Public Property Binding As Binding
        Public Property ProductGroup As ProductGroup
    End Class

    ''' <summary>
    ''' Unlike the string arrays in EANs and Formats, Languages.DisplayValues holds these objects,
    ''' each pairing a cn value with a Type.
    ''' </summary>
    Public Class DisplayValue
        Public Property cn As String
        Public Property Type As String
    End Class

    Public Class Languages
        Public Property DisplayValues() As DisplayValue()
        Public Property Label As String
        Public Property Locale As String
    End Class

    Public Class PublicationDate
        Public Property DisplayValue As String
        Public Property Label As String
        Public Property Locale As String
    End Class

    Public Class ContentInfo
        Public Property Languages As Languages
        Public Property PublicationDate As PublicationDate
    End Class

    Public Class AudienceRating
        Public Property DisplayValue As String
        Public Property Label As String
        Public Property Locale As String
    End Class

    Public Class ContentRating
        Public Property AudienceRating As AudienceRating
    End Class

    Public Class EANs
        Public Property DisplayValues() As String()
        Public Property Label As String
        Public Property Locale As String
    End Class

    Public Class ExternalIds
        Public Property EANs As EANs
    End Class

    Public Class ReleaseDate
        Public Property DisplayValue As String
        Public Property Label As String
        Public Property Locale As String
    End Class

    Public Class UnitCount
        ''' <summary>
        ''' The only DisplayValue typed Integer, so a missing count reads as 0 rather than Nothing.
        ''' </summary>
        Public Property DisplayValue As Integer
        Public Property Label As String
        Public Property Locale As String
    End Class

    Public Class ProductInfo
        Public Property ReleaseDate As ReleaseDate
        Public Property UnitCount As UnitCount
    End Class

    Public Class Formats
        Public Property DisplayValues() As String()
        Public Property Label As String
        Public Property Locale As String
    End Class

    Public Class TechnicalInfo
        Public Property Formats As Formats
    End Class

    Public Class Title
        Public Property DisplayValue As String
        Public Property Label As String
        Public Property Locale As String
    End Class

    ''' <summary>
    ''' Collects the descriptive sections of one item; each section may be Nothing independently of
    ''' the others.
    ''' </summary>
    Public Class ItemInfo
        Public Property ByLineInfo As ByLineInfo
        Public Property Classifications As Classifications
        Public Property ContentInfo As ContentInfo
        Public Property ContentRating As ContentRating
        Public Property ExternalIds As ExternalIds
        Public Property ProductInfo As ProductInfo
        Public Property TechnicalInfo As TechnicalInfo
        Public Property Title As Title
    End Class

    Public Class Availability
        Public Property Message As String
        ''' <summary>
        ''' Integer, so an unassigned quantity reads as 0 and cannot be told apart from an explicit
        ''' 0.
        ''' </summary>
        Public Property MinOrderQuantity As Integer
        Public Property Type As String
    End Class

    Partial Public Class SubCondition
    End Class

    Public Class Large
        Public Property URL As String
    End Class

    Public Class Medium
        Public Property URL As String
    End Class

    Public Class Small
        Public Property URL As String
    End Class

    ''' <summary>
    ''' Kept as preformatted display text rather than a number, so any arithmetic needs parsing
    ''' first.
    ''' </summary>
    Public Class Price
        Public Property DisplayAmount As String
    End Class

    Public Class Listing
        Public Property Availability As Availability
        Public Property Price As Price
    End Class

    Public Class Offers
        ''' <summary>
        ''' One item may carry several listings, each pairing an availability with a price.
        ''' </summary>
        Public Property Listings() As Listing()
    End Class

    ''' <summary>
    ''' DetailPageURL is a plain string; images, info and offers hang below it as separate branches
    ''' that may each be Nothing.
    ''' </summary>
    Public Class Item
        Public Property DetailPageURL As String
        Public Property Images As Images
        Public Property ItemInfo As ItemInfo
        Public Property Offers As Offers
    End Class

    Public Class SearchResult
        Public Property Items() As Item()
    End Class

    ''' <summary>
    ''' Root of the tree: every item is reached through SearchResult.Items, which is Nothing when no
    ''' results were assigned.
    ''' </summary>
    Public Class Example
        Public Property SearchResult As SearchResult
    End Class
#End Region


End Class
