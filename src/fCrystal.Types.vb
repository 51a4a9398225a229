' Declares types nested in the partial form class: the structure aver, which pairs an integer
' patient id with a decimal average, and the integer-backed enum Rezepttyp with values 0 and 1.
Imports Microsoft.Office.Interop
Imports System.Data.Linq
Imports System
Imports Microsoft.Office.Interop.Excel
Imports System.Windows.Forms
Partial Public Class fCrystal
    Inherits System.Windows.Forms.Form

#Region "Verordnungen"

    Public Structure aver
        Dim voz_patid As Integer
        Dim Average As Decimal
    End Structure
    Public Enum Rezepttyp As Integer
        Normal = 0
        BTM = 1
    End Enum



#End Region

End Class
