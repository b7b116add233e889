''' <summary>
''' Declares an empty class with no fields, properties or methods.
''' </summary>
Public Class ek_kurandaki_islam_tasavvuf_ve_mutluluk

End Class
