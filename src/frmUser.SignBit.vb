' Extends the user form's partial class with a private structure that bundles an untyped value, a
' Graphics instance and two points.
Imports elveNix.modBojo
Imports pelnodexCalculateStructure
Imports pelnodexCalculateStructure.MainModule
Imports pelnodexModels
Imports pelnodexModels.EModel.CountClassify
Imports pelnodexModels.EModel.ExcelColumns
Imports pelnodexModels.EModel.ThresholdItems
Imports pelnodexVarSetup
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Frames
Imports DevExpress.XtraEditors.Repository
Imports System.Data.Common
Imports System.Data.SqlClient

Partial Public Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    Private Structure Bit
        ''' <summary>
        ''' Declared as Object, so a value type stored here is boxed, and copying a Bit copies the
        ''' reference rather than the object.
        ''' </summary>
        Dim bit As Object
        Dim g As Graphics
        Dim point1 As Point
        Dim point2 As Point
    End Structure

End Class
