Partial Public Class NewDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "NewDataSet"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablesettings = New settingsDataTable()
        MyBase.Tables.Add(Me.tablesettings)
        Me.tablerii = New riiDataTable()
        MyBase.Tables.Add(Me.tablerii)
        Me.tablecruiselines = New cruiselinesDataTable()
        MyBase.Tables.Add(Me.tablecruiselines)
        Me.tablecruiseline = New cruiselineDataTable()
        MyBase.Tables.Add(Me.tablecruiseline)
        Me.tableshipname = New shipnameDataTable()
        MyBase.Tables.Add(Me.tableshipname)
        Me.tableagents = New agentsDataTable()
        MyBase.Tables.Add(Me.tableagents)
        Me.tableagent = New agentDataTable()
        MyBase.Tables.Add(Me.tableagent)
        Me.tableudids = New udidsDataTable()
        MyBase.Tables.Add(Me.tableudids)
        Me.tableudid = New udidDataTable()
        MyBase.Tables.Add(Me.tableudid)
        Me.tableudidvalue = New udidvalueDataTable()
        MyBase.Tables.Add(Me.tableudidvalue)
        Me.tabletourvendors = New tourvendorsDataTable()
        MyBase.Tables.Add(Me.tabletourvendors)
        Me.tabletourvendor = New tourvendorDataTable()
        MyBase.Tables.Add(Me.tabletourvendor)
        Me.tabledestinations = New destinationsDataTable()
        MyBase.Tables.Add(Me.tabledestinations)
        Me.tabledestination = New destinationDataTable()
        MyBase.Tables.Add(Me.tabledestination)
        Me.tablehotels = New hotelsDataTable()
        MyBase.Tables.Add(Me.tablehotels)
        Me.tablehotel = New hotelDataTable()
        MyBase.Tables.Add(Me.tablehotel)
        Me.tableinvoicegroups = New invoicegroupsDataTable()
        MyBase.Tables.Add(Me.tableinvoicegroups)
        Me.tableinvoicegroup = New invoicegroupDataTable()
        MyBase.Tables.Add(Me.tableinvoicegroup)
        Me.tabletraveltypes = New traveltypesDataTable()
        MyBase.Tables.Add(Me.tabletraveltypes)
        Me.tabletraveltype = New traveltypeDataTable()
        MyBase.Tables.Add(Me.tabletraveltype)
        Me.tableitins = New itinsDataTable()
        MyBase.Tables.Add(Me.tableitins)
        Me.tableitin = New itinDataTable()
        MyBase.Tables.Add(Me.tableitin)
        Me.tablefees = New feesDataTable()
        MyBase.Tables.Add(Me.tablefees)
        Me.tablefee = New feeDataTable()
        MyBase.Tables.Add(Me.tablefee)
        Me.tableinsurances = New insurancesDataTable()
        MyBase.Tables.Add(Me.tableinsurances)
        Me.tableinsurance = New insuranceDataTable()
        MyBase.Tables.Add(Me.tableinsurance)
        Me.tableairlines = New airlinesDataTable()
        MyBase.Tables.Add(Me.tableairlines)
        Me.tableairline = New airlineDataTable()
        MyBase.Tables.Add(Me.tableairline)
        Me.tablerentalcars = New rentalcarsDataTable()
        MyBase.Tables.Add(Me.tablerentalcars)
        Me.tablerentalcar = New rentalcarDataTable()
        MyBase.Tables.Add(Me.tablerentalcar)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_rii", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tablerii.settings_IdColumn})
        Me.tablerii.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_cruiselines", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tablecruiselines.settings_IdColumn})
        Me.tablecruiselines.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("cruiselines_cruiseline", New Global.System.Data.DataColumn() {Me.tablecruiselines.cruiselines_IdColumn}, New Global.System.Data.DataColumn() {Me.tablecruiseline.cruiselines_IdColumn})
        Me.tablecruiseline.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("cruiseline_shipname", New Global.System.Data.DataColumn() {Me.tablecruiseline.cruiseline_IdColumn}, New Global.System.Data.DataColumn() {Me.tableshipname.cruiseline_IdColumn})
        Me.tableshipname.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_agents", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableagents.settings_IdColumn})
        Me.tableagents.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("agents_agent", New Global.System.Data.DataColumn() {Me.tableagents.agents_IdColumn}, New Global.System.Data.DataColumn() {Me.tableagent.agents_IdColumn})
        Me.tableagent.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_udids", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableudids.settings_IdColumn})
        Me.tableudids.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("udids_udid", New Global.System.Data.DataColumn() {Me.tableudids.udids_IdColumn}, New Global.System.Data.DataColumn() {Me.tableudid.udids_IdColumn})
        Me.tableudid.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("udid_udidvalue", New Global.System.Data.DataColumn() {Me.tableudid.udid_IdColumn}, New Global.System.Data.DataColumn() {Me.tableudidvalue.udid_IdColumn})
        Me.tableudidvalue.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_tourvendors", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tabletourvendors.settings_IdColumn})
        Me.tabletourvendors.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tourvendors_tourvendor", New Global.System.Data.DataColumn() {Me.tabletourvendors.tourvendors_IdColumn}, New Global.System.Data.DataColumn() {Me.tabletourvendor.tourvendors_IdColumn})
        Me.tabletourvendor.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_destinations", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tabledestinations.settings_IdColumn})
        Me.tabledestinations.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("destinations_destination", New Global.System.Data.DataColumn() {Me.tabledestinations.destinations_IdColumn}, New Global.System.Data.DataColumn() {Me.tabledestination.destinations_IdColumn})
        Me.tabledestination.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_hotels", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tablehotels.settings_IdColumn})
        Me.tablehotels.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("hotels_hotel", New Global.System.Data.DataColumn() {Me.tablehotels.hotels_IdColumn}, New Global.System.Data.DataColumn() {Me.tablehotel.hotels_IdColumn})
        Me.tablehotel.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_invoicegroups", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableinvoicegroups.settings_IdColumn})
        Me.tableinvoicegroups.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("invoicegroups_invoicegroup", New Global.System.Data.DataColumn() {Me.tableinvoicegroups.invoicegroups_IdColumn}, New Global.System.Data.DataColumn() {Me.tableinvoicegroup.invoicegroups_IdColumn})
        Me.tableinvoicegroup.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_traveltypes", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tabletraveltypes.settings_IdColumn})
        Me.tabletraveltypes.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("traveltypes_traveltype", New Global.System.Data.DataColumn() {Me.tabletraveltypes.traveltypes_IdColumn}, New Global.System.Data.DataColumn() {Me.tabletraveltype.traveltypes_IdColumn})
        Me.tabletraveltype.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_itins", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableitins.settings_IdColumn})
        Me.tableitins.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("itins_itin", New Global.System.Data.DataColumn() {Me.tableitins.itins_IdColumn}, New Global.System.Data.DataColumn() {Me.tableitin.itins_IdColumn})
        Me.tableitin.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_fees", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tablefees.settings_IdColumn})
        Me.tablefees.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("fees_fee", New Global.System.Data.DataColumn() {Me.tablefees.fees_IdColumn}, New Global.System.Data.DataColumn() {Me.tablefee.fees_IdColumn})
        Me.tablefee.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_insurances", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableinsurances.settings_IdColumn})
        Me.tableinsurances.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("insurances_insurance", New Global.System.Data.DataColumn() {Me.tableinsurances.insurances_IdColumn}, New Global.System.Data.DataColumn() {Me.tableinsurance.insurances_IdColumn})
        Me.tableinsurance.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_airlines", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableairlines.settings_IdColumn})
        Me.tableairlines.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("airlines_airline", New Global.System.Data.DataColumn() {Me.tableairlines.airlines_IdColumn}, New Global.System.Data.DataColumn() {Me.tableairline.airlines_IdColumn})
        Me.tableairline.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("settings_rentalcars", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tablerentalcars.settings_IdColumn})
        Me.tablerentalcars.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("rentalcars_rentalcar", New Global.System.Data.DataColumn() {Me.tablerentalcars.rentalcars_IdColumn}, New Global.System.Data.DataColumn() {Me.tablerentalcar.rentalcars_IdColumn})
        Me.tablerentalcar.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationsettings_rii = New Global.System.Data.DataRelation("settings_rii", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tablerii.settings_IdColumn}, false)
        Me.relationsettings_rii.Nested = true
        Me.Relations.Add(Me.relationsettings_rii)
        Me.relationsettings_cruiselines = New Global.System.Data.DataRelation("settings_cruiselines", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tablecruiselines.settings_IdColumn}, false)
        Me.relationsettings_cruiselines.Nested = true
        Me.Relations.Add(Me.relationsettings_cruiselines)
        Me.relationcruiselines_cruiseline = New Global.System.Data.DataRelation("cruiselines_cruiseline", New Global.System.Data.DataColumn() {Me.tablecruiselines.cruiselines_IdColumn}, New Global.System.Data.DataColumn() {Me.tablecruiseline.cruiselines_IdColumn}, false)
        Me.relationcruiselines_cruiseline.Nested = true
        Me.Relations.Add(Me.relationcruiselines_cruiseline)
        Me.relationcruiseline_shipname = New Global.System.Data.DataRelation("cruiseline_shipname", New Global.System.Data.DataColumn() {Me.tablecruiseline.cruiseline_IdColumn}, New Global.System.Data.DataColumn() {Me.tableshipname.cruiseline_IdColumn}, false)
        Me.relationcruiseline_shipname.Nested = true
        Me.Relations.Add(Me.relationcruiseline_shipname)
        Me.relationsettings_agents = New Global.System.Data.DataRelation("settings_agents", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableagents.settings_IdColumn}, false)
        Me.relationsettings_agents.Nested = true
        Me.Relations.Add(Me.relationsettings_agents)
        Me.relationagents_agent = New Global.System.Data.DataRelation("agents_agent", New Global.System.Data.DataColumn() {Me.tableagents.agents_IdColumn}, New Global.System.Data.DataColumn() {Me.tableagent.agents_IdColumn}, false)
        Me.relationagents_agent.Nested = true
        Me.Relations.Add(Me.relationagents_agent)
        Me.relationsettings_udids = New Global.System.Data.DataRelation("settings_udids", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableudids.settings_IdColumn}, false)
        Me.relationsettings_udids.Nested = true
        Me.Relations.Add(Me.relationsettings_udids)
        Me.relationudids_udid = New Global.System.Data.DataRelation("udids_udid", New Global.System.Data.DataColumn() {Me.tableudids.udids_IdColumn}, New Global.System.Data.DataColumn() {Me.tableudid.udids_IdColumn}, false)
        Me.relationudids_udid.Nested = true
        Me.Relations.Add(Me.relationudids_udid)
        Me.relationudid_udidvalue = New Global.System.Data.DataRelation("udid_udidvalue", New Global.System.Data.DataColumn() {Me.tableudid.udid_IdColumn}, New Global.System.Data.DataColumn() {Me.tableudidvalue.udid_IdColumn}, false)
        Me.relationudid_udidvalue.Nested = true
        Me.Relations.Add(Me.relationudid_udidvalue)
        Me.relationsettings_tourvendors = New Global.System.Data.DataRelation("settings_tourvendors", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tabletourvendors.settings_IdColumn}, false)
        Me.relationsettings_tourvendors.Nested = true
        Me.Relations.Add(Me.relationsettings_tourvendors)
        Me.relationtourvendors_tourvendor = New Global.System.Data.DataRelation("tourvendors_tourvendor", New Global.System.Data.DataColumn() {Me.tabletourvendors.tourvendors_IdColumn}, New Global.System.Data.DataColumn() {Me.tabletourvendor.tourvendors_IdColumn}, false)
        Me.relationtourvendors_tourvendor.Nested = true
        Me.Relations.Add(Me.relationtourvendors_tourvendor)
        Me.relationsettings_destinations = New Global.System.Data.DataRelation("settings_destinations", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tabledestinations.settings_IdColumn}, false)
        Me.relationsettings_destinations.Nested = true
        Me.Relations.Add(Me.relationsettings_destinations)
        Me.relationdestinations_destination = New Global.System.Data.DataRelation("destinations_destination", New Global.System.Data.DataColumn() {Me.tabledestinations.destinations_IdColumn}, New Global.System.Data.DataColumn() {Me.tabledestination.destinations_IdColumn}, false)
        Me.relationdestinations_destination.Nested = true
        Me.Relations.Add(Me.relationdestinations_destination)
        Me.relationsettings_hotels = New Global.System.Data.DataRelation("settings_hotels", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tablehotels.settings_IdColumn}, false)
        Me.relationsettings_hotels.Nested = true
        Me.Relations.Add(Me.relationsettings_hotels)
        Me.relationhotels_hotel = New Global.System.Data.DataRelation("hotels_hotel", New Global.System.Data.DataColumn() {Me.tablehotels.hotels_IdColumn}, New Global.System.Data.DataColumn() {Me.tablehotel.hotels_IdColumn}, false)
        Me.relationhotels_hotel.Nested = true
        Me.Relations.Add(Me.relationhotels_hotel)
        Me.relationsettings_invoicegroups = New Global.System.Data.DataRelation("settings_invoicegroups", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableinvoicegroups.settings_IdColumn}, false)
        Me.relationsettings_invoicegroups.Nested = true
        Me.Relations.Add(Me.relationsettings_invoicegroups)
        Me.relationinvoicegroups_invoicegroup = New Global.System.Data.DataRelation("invoicegroups_invoicegroup", New Global.System.Data.DataColumn() {Me.tableinvoicegroups.invoicegroups_IdColumn}, New Global.System.Data.DataColumn() {Me.tableinvoicegroup.invoicegroups_IdColumn}, false)
        Me.relationinvoicegroups_invoicegroup.Nested = true
        Me.Relations.Add(Me.relationinvoicegroups_invoicegroup)
        Me.relationsettings_traveltypes = New Global.System.Data.DataRelation("settings_traveltypes", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tabletraveltypes.settings_IdColumn}, false)
        Me.relationsettings_traveltypes.Nested = true
        Me.Relations.Add(Me.relationsettings_traveltypes)
        Me.relationtraveltypes_traveltype = New Global.System.Data.DataRelation("traveltypes_traveltype", New Global.System.Data.DataColumn() {Me.tabletraveltypes.traveltypes_IdColumn}, New Global.System.Data.DataColumn() {Me.tabletraveltype.traveltypes_IdColumn}, false)
        Me.relationtraveltypes_traveltype.Nested = true
        Me.Relations.Add(Me.relationtraveltypes_traveltype)
        Me.relationsettings_itins = New Global.System.Data.DataRelation("settings_itins", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableitins.settings_IdColumn}, false)
        Me.relationsettings_itins.Nested = true
        Me.Relations.Add(Me.relationsettings_itins)
        Me.relationitins_itin = New Global.System.Data.DataRelation("itins_itin", New Global.System.Data.DataColumn() {Me.tableitins.itins_IdColumn}, New Global.System.Data.DataColumn() {Me.tableitin.itins_IdColumn}, false)
        Me.relationitins_itin.Nested = true
        Me.Relations.Add(Me.relationitins_itin)
        Me.relationsettings_fees = New Global.System.Data.DataRelation("settings_fees", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tablefees.settings_IdColumn}, false)
        Me.relationsettings_fees.Nested = true
        Me.Relations.Add(Me.relationsettings_fees)
        Me.relationfees_fee = New Global.System.Data.DataRelation("fees_fee", New Global.System.Data.DataColumn() {Me.tablefees.fees_IdColumn}, New Global.System.Data.DataColumn() {Me.tablefee.fees_IdColumn}, false)
        Me.relationfees_fee.Nested = true
        Me.Relations.Add(Me.relationfees_fee)
        Me.relationsettings_insurances = New Global.System.Data.DataRelation("settings_insurances", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableinsurances.settings_IdColumn}, false)
        Me.relationsettings_insurances.Nested = true
        Me.Relations.Add(Me.relationsettings_insurances)
        Me.relationinsurances_insurance = New Global.System.Data.DataRelation("insurances_insurance", New Global.System.Data.DataColumn() {Me.tableinsurances.insurances_IdColumn}, New Global.System.Data.DataColumn() {Me.tableinsurance.insurances_IdColumn}, false)
        Me.relationinsurances_insurance.Nested = true
        Me.Relations.Add(Me.relationinsurances_insurance)
        Me.relationsettings_airlines = New Global.System.Data.DataRelation("settings_airlines", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableairlines.settings_IdColumn}, false)
        Me.relationsettings_airlines.Nested = true
        Me.Relations.Add(Me.relationsettings_airlines)
        Me.relationairlines_airline = New Global.System.Data.DataRelation("airlines_airline", New Global.System.Data.DataColumn() {Me.tableairlines.airlines_IdColumn}, New Global.System.Data.DataColumn() {Me.tableairline.airlines_IdColumn}, false)
        Me.relationairlines_airline.Nested = true
        Me.Relations.Add(Me.relationairlines_airline)
        Me.relationsettings_rentalcars = New Global.System.Data.DataRelation("settings_rentalcars", New Global.System.Data.DataColumn() {Me.tablesettings.settings_IdColumn}, New Global.System.Data.DataColumn() {Me.tablerentalcars.settings_IdColumn}, false)
        Me.relationsettings_rentalcars.Nested = true
        Me.Relations.Add(Me.relationsettings_rentalcars)
        Me.relationrentalcars_rentalcar = New Global.System.Data.DataRelation("rentalcars_rentalcar", New Global.System.Data.DataColumn() {Me.tablerentalcars.rentalcars_IdColumn}, New Global.System.Data.DataColumn() {Me.tablerentalcar.rentalcars_IdColumn}, false)
        Me.relationrentalcars_rentalcar.Nested = true
        Me.Relations.Add(Me.relationrentalcars_rentalcar)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializesettings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerii() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecruiselines() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecruiseline() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeshipname() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeagents() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeagent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeudids() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeudid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeudidvalue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetourvendors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetourvendor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedestinations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedestination() As Boolean
        Return false
    End Function
    
End Class
