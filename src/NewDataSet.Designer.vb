Partial Public Class NewDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablesettings As settingsDataTable
    
    Private tablerii As riiDataTable
    
    Private tablecruiselines As cruiselinesDataTable
    
    Private tablecruiseline As cruiselineDataTable
    
    Private tableshipname As shipnameDataTable
    
    Private tableagents As agentsDataTable
    
    Private tableagent As agentDataTable
    
    Private tableudids As udidsDataTable
    
    Private tableudid As udidDataTable
    
    Private tableudidvalue As udidvalueDataTable
    
    Private tabletourvendors As tourvendorsDataTable
    
    Private tabletourvendor As tourvendorDataTable
    
    Private tabledestinations As destinationsDataTable
    
    Private tabledestination As destinationDataTable
    
    Private tablehotels As hotelsDataTable
    
    Private tablehotel As hotelDataTable
    
    Private tableinvoicegroups As invoicegroupsDataTable
    
    Private tableinvoicegroup As invoicegroupDataTable
    
    Private tabletraveltypes As traveltypesDataTable
    
    Private tabletraveltype As traveltypeDataTable
    
    Private tableitins As itinsDataTable
    
    Private tableitin As itinDataTable
    
    Private tablefees As feesDataTable
    
    Private tablefee As feeDataTable
    
    Private tableinsurances As insurancesDataTable
    
    Private tableinsurance As insuranceDataTable
    
    Private tableairlines As airlinesDataTable
    
    Private tableairline As airlineDataTable
    
    Private tablerentalcars As rentalcarsDataTable
    
    Private tablerentalcar As rentalcarDataTable
    
    Private relationsettings_rii As Global.System.Data.DataRelation
    
    Private relationsettings_cruiselines As Global.System.Data.DataRelation
    
    Private relationcruiselines_cruiseline As Global.System.Data.DataRelation
    
    Private relationcruiseline_shipname As Global.System.Data.DataRelation
    
    Private relationsettings_agents As Global.System.Data.DataRelation
    
    Private relationagents_agent As Global.System.Data.DataRelation
    
    Private relationsettings_udids As Global.System.Data.DataRelation
    
    Private relationudids_udid As Global.System.Data.DataRelation
    
    Private relationudid_udidvalue As Global.System.Data.DataRelation
    
    Private relationsettings_tourvendors As Global.System.Data.DataRelation
    
    Private relationtourvendors_tourvendor As Global.System.Data.DataRelation
    
    Private relationsettings_destinations As Global.System.Data.DataRelation
    
    Private relationdestinations_destination As Global.System.Data.DataRelation
    
    Private relationsettings_hotels As Global.System.Data.DataRelation
    
    Private relationhotels_hotel As Global.System.Data.DataRelation
    
    Private relationsettings_invoicegroups As Global.System.Data.DataRelation
    
    Private relationinvoicegroups_invoicegroup As Global.System.Data.DataRelation
    
    Private relationsettings_traveltypes As Global.System.Data.DataRelation
    
    Private relationtraveltypes_traveltype As Global.System.Data.DataRelation
    
    Private relationsettings_itins As Global.System.Data.DataRelation
    
    Private relationitins_itin As Global.System.Data.DataRelation
    
    Private relationsettings_fees As Global.System.Data.DataRelation
    
    Private relationfees_fee As Global.System.Data.DataRelation
    
    Private relationsettings_insurances As Global.System.Data.DataRelation
    
    Private relationinsurances_insurance As Global.System.Data.DataRelation
    
    Private relationsettings_airlines As Global.System.Data.DataRelation
    
    Private relationairlines_airline As Global.System.Data.DataRelation
    
    Private relationsettings_rentalcars As Global.System.Data.DataRelation
    
    Private relationrentalcars_rentalcar As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("settings")) Is Nothing) Then
                MyBase.Tables.Add(New settingsDataTable(ds.Tables("settings")))
            End If
            If (Not (ds.Tables("rii")) Is Nothing) Then
                MyBase.Tables.Add(New riiDataTable(ds.Tables("rii")))
            End If
            If (Not (ds.Tables("cruiselines")) Is Nothing) Then
                MyBase.Tables.Add(New cruiselinesDataTable(ds.Tables("cruiselines")))
            End If
            If (Not (ds.Tables("cruiseline")) Is Nothing) Then
                MyBase.Tables.Add(New cruiselineDataTable(ds.Tables("cruiseline")))
            End If
            If (Not (ds.Tables("shipname")) Is Nothing) Then
                MyBase.Tables.Add(New shipnameDataTable(ds.Tables("shipname")))
            End If
            If (Not (ds.Tables("agents")) Is Nothing) Then
                MyBase.Tables.Add(New agentsDataTable(ds.Tables("agents")))
            End If
            If (Not (ds.Tables("agent")) Is Nothing) Then
                MyBase.Tables.Add(New agentDataTable(ds.Tables("agent")))
            End If
            If (Not (ds.Tables("udids")) Is Nothing) Then
                MyBase.Tables.Add(New udidsDataTable(ds.Tables("udids")))
            End If
            If (Not (ds.Tables("udid")) Is Nothing) Then
                MyBase.Tables.Add(New udidDataTable(ds.Tables("udid")))
            End If
            If (Not (ds.Tables("udidvalue")) Is Nothing) Then
                MyBase.Tables.Add(New udidvalueDataTable(ds.Tables("udidvalue")))
            End If
            If (Not (ds.Tables("tourvendors")) Is Nothing) Then
                MyBase.Tables.Add(New tourvendorsDataTable(ds.Tables("tourvendors")))
            End If
            If (Not (ds.Tables("tourvendor")) Is Nothing) Then
                MyBase.Tables.Add(New tourvendorDataTable(ds.Tables("tourvendor")))
            End If
            If (Not (ds.Tables("destinations")) Is Nothing) Then
                MyBase.Tables.Add(New destinationsDataTable(ds.Tables("destinations")))
            End If
            If (Not (ds.Tables("destination")) Is Nothing) Then
                MyBase.Tables.Add(New destinationDataTable(ds.Tables("destination")))
            End If
            If (Not (ds.Tables("hotels")) Is Nothing) Then
                MyBase.Tables.Add(New hotelsDataTable(ds.Tables("hotels")))
            End If
            If (Not (ds.Tables("hotel")) Is Nothing) Then
                MyBase.Tables.Add(New hotelDataTable(ds.Tables("hotel")))
            End If
            If (Not (ds.Tables("invoicegroups")) Is Nothing) Then
                MyBase.Tables.Add(New invoicegroupsDataTable(ds.Tables("invoicegroups")))
            End If
            If (Not (ds.Tables("invoicegroup")) Is Nothing) Then
                MyBase.Tables.Add(New invoicegroupDataTable(ds.Tables("invoicegroup")))
            End If
            If (Not (ds.Tables("traveltypes")) Is Nothing) Then
                MyBase.Tables.Add(New traveltypesDataTable(ds.Tables("traveltypes")))
            End If
            If (Not (ds.Tables("traveltype")) Is Nothing) Then
                MyBase.Tables.Add(New traveltypeDataTable(ds.Tables("traveltype")))
            End If
            If (Not (ds.Tables("itins")) Is Nothing) Then
                MyBase.Tables.Add(New itinsDataTable(ds.Tables("itins")))
            End If
            If (Not (ds.Tables("itin")) Is Nothing) Then
                MyBase.Tables.Add(New itinDataTable(ds.Tables("itin")))
            End If
            If (Not (ds.Tables("fees")) Is Nothing) Then
                MyBase.Tables.Add(New feesDataTable(ds.Tables("fees")))
            End If
            If (Not (ds.Tables("fee")) Is Nothing) Then
                MyBase.Tables.Add(New feeDataTable(ds.Tables("fee")))
            End If
            If (Not (ds.Tables("insurances")) Is Nothing) Then
                MyBase.Tables.Add(New insurancesDataTable(ds.Tables("insurances")))
            End If
            If (Not (ds.Tables("insurance")) Is Nothing) Then
                MyBase.Tables.Add(New insuranceDataTable(ds.Tables("insurance")))
            End If
            If (Not (ds.Tables("airlines")) Is Nothing) Then
                MyBase.Tables.Add(New airlinesDataTable(ds.Tables("airlines")))
            End If
            If (Not (ds.Tables("airline")) Is Nothing) Then
                MyBase.Tables.Add(New airlineDataTable(ds.Tables("airline")))
            End If
            If (Not (ds.Tables("rentalcars")) Is Nothing) Then
                MyBase.Tables.Add(New rentalcarsDataTable(ds.Tables("rentalcars")))
            End If
            If (Not (ds.Tables("rentalcar")) Is Nothing) Then
                MyBase.Tables.Add(New rentalcarDataTable(ds.Tables("rentalcar")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablesettings = CType(MyBase.Tables("settings"),settingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesettings) Is Nothing) Then
                Me.tablesettings.InitVars
            End If
        End If
        Me.tablerii = CType(MyBase.Tables("rii"),riiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerii) Is Nothing) Then
                Me.tablerii.InitVars
            End If
        End If
        Me.tablecruiselines = CType(MyBase.Tables("cruiselines"),cruiselinesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecruiselines) Is Nothing) Then
                Me.tablecruiselines.InitVars
            End If
        End If
        Me.tablecruiseline = CType(MyBase.Tables("cruiseline"),cruiselineDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecruiseline) Is Nothing) Then
                Me.tablecruiseline.InitVars
            End If
        End If
        Me.tableshipname = CType(MyBase.Tables("shipname"),shipnameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableshipname) Is Nothing) Then
                Me.tableshipname.InitVars
            End If
        End If
        Me.tableagents = CType(MyBase.Tables("agents"),agentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableagents) Is Nothing) Then
                Me.tableagents.InitVars
            End If
        End If
        Me.tableagent = CType(MyBase.Tables("agent"),agentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableagent) Is Nothing) Then
                Me.tableagent.InitVars
            End If
        End If
        Me.tableudids = CType(MyBase.Tables("udids"),udidsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableudids) Is Nothing) Then
                Me.tableudids.InitVars
            End If
        End If
        Me.tableudid = CType(MyBase.Tables("udid"),udidDataTable)
        If (initTable = true) Then
            If (Not (Me.tableudid) Is Nothing) Then
                Me.tableudid.InitVars
            End If
        End If
        Me.tableudidvalue = CType(MyBase.Tables("udidvalue"),udidvalueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableudidvalue) Is Nothing) Then
                Me.tableudidvalue.InitVars
            End If
        End If
        Me.tabletourvendors = CType(MyBase.Tables("tourvendors"),tourvendorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletourvendors) Is Nothing) Then
                Me.tabletourvendors.InitVars
            End If
        End If
        Me.tabletourvendor = CType(MyBase.Tables("tourvendor"),tourvendorDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletourvendor) Is Nothing) Then
                Me.tabletourvendor.InitVars
            End If
        End If
        Me.tabledestinations = CType(MyBase.Tables("destinations"),destinationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledestinations) Is Nothing) Then
                Me.tabledestinations.InitVars
            End If
        End If
        Me.tabledestination = CType(MyBase.Tables("destination"),destinationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledestination) Is Nothing) Then
                Me.tabledestination.InitVars
            End If
        End If
        Me.tablehotels = CType(MyBase.Tables("hotels"),hotelsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehotels) Is Nothing) Then
                Me.tablehotels.InitVars
            End If
        End If
        Me.tablehotel = CType(MyBase.Tables("hotel"),hotelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehotel) Is Nothing) Then
                Me.tablehotel.InitVars
            End If
        End If
        Me.tableinvoicegroups = CType(MyBase.Tables("invoicegroups"),invoicegroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinvoicegroups) Is Nothing) Then
                Me.tableinvoicegroups.InitVars
            End If
        End If
        Me.tableinvoicegroup = CType(MyBase.Tables("invoicegroup"),invoicegroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinvoicegroup) Is Nothing) Then
                Me.tableinvoicegroup.InitVars
            End If
        End If
        Me.tabletraveltypes = CType(MyBase.Tables("traveltypes"),traveltypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletraveltypes) Is Nothing) Then
                Me.tabletraveltypes.InitVars
            End If
        End If
        Me.tabletraveltype = CType(MyBase.Tables("traveltype"),traveltypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletraveltype) Is Nothing) Then
                Me.tabletraveltype.InitVars
            End If
        End If
        Me.tableitins = CType(MyBase.Tables("itins"),itinsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitins) Is Nothing) Then
                Me.tableitins.InitVars
            End If
        End If
        Me.tableitin = CType(MyBase.Tables("itin"),itinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitin) Is Nothing) Then
                Me.tableitin.InitVars
            End If
        End If
        Me.tablefees = CType(MyBase.Tables("fees"),feesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefees) Is Nothing) Then
                Me.tablefees.InitVars
            End If
        End If
        Me.tablefee = CType(MyBase.Tables("fee"),feeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefee) Is Nothing) Then
                Me.tablefee.InitVars
            End If
        End If
        Me.tableinsurances = CType(MyBase.Tables("insurances"),insurancesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinsurances) Is Nothing) Then
                Me.tableinsurances.InitVars
            End If
        End If
        Me.tableinsurance = CType(MyBase.Tables("insurance"),insuranceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinsurance) Is Nothing) Then
                Me.tableinsurance.InitVars
            End If
        End If
        Me.tableairlines = CType(MyBase.Tables("airlines"),airlinesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableairlines) Is Nothing) Then
                Me.tableairlines.InitVars
            End If
        End If
        Me.tableairline = CType(MyBase.Tables("airline"),airlineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableairline) Is Nothing) Then
                Me.tableairline.InitVars
            End If
        End If
        Me.tablerentalcars = CType(MyBase.Tables("rentalcars"),rentalcarsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerentalcars) Is Nothing) Then
                Me.tablerentalcars.InitVars
            End If
        End If
        Me.tablerentalcar = CType(MyBase.Tables("rentalcar"),rentalcarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerentalcar) Is Nothing) Then
                Me.tablerentalcar.InitVars
            End If
        End If
        Me.relationsettings_rii = Me.Relations("settings_rii")
        Me.relationsettings_cruiselines = Me.Relations("settings_cruiselines")
        Me.relationcruiselines_cruiseline = Me.Relations("cruiselines_cruiseline")
        Me.relationcruiseline_shipname = Me.Relations("cruiseline_shipname")
        Me.relationsettings_agents = Me.Relations("settings_agents")
        Me.relationagents_agent = Me.Relations("agents_agent")
        Me.relationsettings_udids = Me.Relations("settings_udids")
        Me.relationudids_udid = Me.Relations("udids_udid")
        Me.relationudid_udidvalue = Me.Relations("udid_udidvalue")
        Me.relationsettings_tourvendors = Me.Relations("settings_tourvendors")
        Me.relationtourvendors_tourvendor = Me.Relations("tourvendors_tourvendor")
        Me.relationsettings_destinations = Me.Relations("settings_destinations")
        Me.relationdestinations_destination = Me.Relations("destinations_destination")
        Me.relationsettings_hotels = Me.Relations("settings_hotels")
        Me.relationhotels_hotel = Me.Relations("hotels_hotel")
        Me.relationsettings_invoicegroups = Me.Relations("settings_invoicegroups")
        Me.relationinvoicegroups_invoicegroup = Me.Relations("invoicegroups_invoicegroup")
        Me.relationsettings_traveltypes = Me.Relations("settings_traveltypes")
        Me.relationtraveltypes_traveltype = Me.Relations("traveltypes_traveltype")
        Me.relationsettings_itins = Me.Relations("settings_itins")
        Me.relationitins_itin = Me.Relations("itins_itin")
        Me.relationsettings_fees = Me.Relations("settings_fees")
        Me.relationfees_fee = Me.Relations("fees_fee")
        Me.relationsettings_insurances = Me.Relations("settings_insurances")
        Me.relationinsurances_insurance = Me.Relations("insurances_insurance")
        Me.relationsettings_airlines = Me.Relations("settings_airlines")
        Me.relationairlines_airline = Me.Relations("airlines_airline")
        Me.relationsettings_rentalcars = Me.Relations("settings_rentalcars")
        Me.relationrentalcars_rentalcar = Me.Relations("rentalcars_rentalcar")
    End Sub
    
End Class
