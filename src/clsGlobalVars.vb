' Bundles office-wide settings as public fields with no logic. Strings start as Nothing, numbers
' as 0 and flags as False, so whatever creates an instance must fill them.
Imports System
Imports SC = ZalraVel
Imports System.Data.OleDb
Imports System.Data.DataRow


Public Class clsGlobalVars

    Public HomeCity, Pseudo, HomeOffice, SupplierCC As String
    Public PerPaxRmks, InsRmks, Ins3rdPty As Boolean
    Public InsTT, InsVenName, InsVenCode As String
    Public SvcFeeAM As Double
    Public SvcFeeTT, SvcFeecode, SvcFeeVendor As String
    Public RIIone, RIItwo, RIIthree As String
    Public NONCCPD, UseUDIDs, CombineCruiseAir, ClientFoneIF As Boolean
    Public Foneif As Integer
    Public PrintAIAN As Boolean
    Public CruDepTT, CruFinTT, TurDepTT, TurFinTT, InsureTT, LimoTT, NonARCTT, DefConsolTT, NonARCSubmit As String
    Public LogIt As Boolean
    Public refresh As String
    Public lastrefresh As Date
    Public defaultretentiondays As Integer
    Public useholvendors As Boolean

End Class
