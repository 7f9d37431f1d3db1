Imports System.Data.OleDb
Imports System.IO
Imports ZalraVel

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public myPseudo As String = ""
    ''' <summary>
    ''' GetTempPath ends with a directory separator, so plain concatenation gives a valid file path.
    ''' Every instance run by the same user shares this one file.
    ''' </summary>
    Dim outpath As String = Path.GetTempPath & "amascreen.txt"
    ''' <summary>
    ''' These start as empty strings rather than Nothing, so they hold a value before anything
    ''' assigns them.
    ''' </summary>
    Dim GTID As String = ""
    Dim cid As String = ""
    Dim remotecid As String = ""
    Dim city As String = ""
    Dim login As String = ""
    Dim remlogin As String = ""
    Dim signline As String = ""
    Dim actarea As String = ""

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        firsttime = False
        ' Runs after InitializeComponent, so the designer controls already exist when init is
        ' called.
        init()

    End Sub


    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call. Managed components are released
        ' only then.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whether or not disposing is True, so the base form always gets to clean up.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

    Public Property ttsource() As LorneZo.DataSet1
        Get
            Return Me.DataSet11
        End Get
        Set(ByVal value As LorneZo.DataSet1)
            ' Set the dataset through this property rather than DataSet11 directly. Otherwise
            ' TTBindingSource stays bound to the old dataset.
            Me.DataSet11 = value
            Me.TTBindingSource.DataSource = Me.DataSet11
        End Set
    End Property

End Class
