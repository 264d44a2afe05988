Partial Public Class DBBarDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class idataDataTable
        Inherits Global.System.Data.TypedTableBase(Of idataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddidataRow( _
                    ByVal SSCC As String,  _
                    ByVal GS1 As String,  _
                    ByVal Best_before As String,  _
                    ByVal Count As String,  _
                    ByVal Country As String,  _
                    ByVal _Date As String,  _
                    ByVal Lot As String,  _
                    ByVal ProductVariant As String,  _
                    ByVal Batch_Numbers As String,  _
                    ByVal Production_Date_ As String,  _
                    ByVal Packaging_Date_ As String,  _
                    ByVal Expiration_Date_ As String,  _
                    ByVal Serial_Number As String,  _
                    ByVal _HIBCC_Quantity__Date__Batch_and_Link As String,  _
                    ByVal Quantity_Each As String,  _
                    ByVal Additional_Product_Identification As String,  _
                    ByVal Customer_Part_Number As String,  _
                    ByVal Made_to_Order_Variation_Number As String,  _
                    ByVal Secondary_Serial_Number As String,  _
                    ByVal Reference_to_Source_Entity As String,  _
                    ByVal Global_Document_Type_Identifier As String,  _
                    ByVal GLN_Extension_Component As String,  _
                    ByVal _Global_Coupon_Number__GCN_ As String,  _
                    ByVal _Product_Net_Weight_kg_ As String,  _
                    ByVal _Product_Length_1st_Dimension_m_ As String,  _
                    ByVal _Product_Width_Diameter_2nd_Dimension_m_ As String,  _
                    ByVal _Product_Depth_Thickness_Height_3rd_Dimension_m_ As String,  _
                    ByVal _Product_Area__square_m_ As String,  _
                    ByVal _Product_Net_Volume__lit_ As String,  _
                    ByVal _Product_Net_Volume___cubic_m_ As String,  _
                    ByVal Product_Net_Weight_pounds As String,  _
                    ByVal _Product_Length1st_Dimension__inches_ As String,  _
                    ByVal _Product_Length1st_Dimension__feet_ As String,  _
                    ByVal _Product_Length1st_Dimension__yards_ As String,  _
                    ByVal _Product_WidthDiameter2nd_Dimension_inches_ As String,  _
                    ByVal _Product_WidthDiameter2nd_Dimension_feet_ As String,  _
                    ByVal _Product_WidthDiameter2nd_Dimension_yards_ As String,  _
                    ByVal _Product_DepthThicknessHeight3rd_Dimension_inches_ As String,  _
                    ByVal _Product_DepthThicknessHeight3rd_Dimension_feet_ As String,  _
                    ByVal _Product_DepthThickness3rd_Dimension_yards_ As String,  _
                    ByVal _Container_Gross_Weight__kg_ As String,  _
                    ByVal _Container_Length1st_Dimension__M_ As String,  _
                    ByVal _Container_WidthDiameter2nd_Dimension__M_ As String,  _
                    ByVal _Container_DepthThickness3rd_Dimension__M_ As String,  _
                    ByVal _Container_Area__Square_M_ As String,  _
                    ByVal _Container_Gross_Volume__Lit_ As String,  _
                    ByVal _Container_Gross_Volume__Cubic_M_ As String,  _
                    ByVal _Container_Gross_Weight__Pounds_ As String,  _
                    ByVal _Container_Length1st_Dimension_inches_ As String,  _
                    ByVal _Container_Length1st_Dimension_feet_ As String,  _
                    ByVal _Container_Length1st_Dimension__yards_ As String,  _
                    ByVal _Container_WidthDiameter2nd_Dimension_inches_ As String,  _
                    ByVal _Container_WidthDiameter2nd_Dimension_feet_ As String,  _
                    ByVal _Container_WidthDiameter2nd_Dimension_yards_ As String,  _
                    ByVal _Container_DepthThicknessHeight3rd_Dimension_inches_ As String,  _
                    ByVal _Container_DepthThicknessHeight3rd_Dimension_feet_ As String,  _
                    ByVal _Container_DepthThicknessHeight3rd_Dimension_yards_ As String,  _
                    ByVal _Product_Area__Square_Inches_ As String,  _
                    ByVal _Product_Area__Square_Feet_ As String,  _
                    ByVal _Product_Area__Square_Yards_ As String,  _
                    ByVal _Container_Area__Square_Inches_ As String,  _
                    ByVal _Container_Area__Square_Feet_ As String,  _
                    ByVal _Container_Area__Square_Yards_ As String,  _
                    ByVal _Net_Weight__Troy_Ounces_ As String,  _
                    ByVal _Net_WeightVolume__Ounces_ As String,  _
                    ByVal _Product_Volume__Quarts_ As String,  _
                    ByVal _Product_Volume__Gallons_ As String,  _
                    ByVal _Container_Gross_Volume__Quarts_ As String,  _
                    ByVal _Container_Gross_Volume__U_S__Gallons_ As String,  _
                    ByVal _Product_Volume__Cubic_Inches_ As String,  _
                    ByVal _Product_Volume__Cubic_Feet_ As String,  _
                    ByVal _Product_Volume__Cubic_Yards_ As String,  _
                    ByVal _Container_Gross_Volume__Cubic_Inches_ As String,  _
                    ByVal _Container_Gross_Volume__Cubic_Feet_ As String,  _
                    ByVal _Container_Gross_Volume__Cubic_Yards_ As String,  _
                    ByVal _Amount_payable__local_currency_ As String,  _
                    ByVal _Amount_payable__with_ISO_currency_code_ As String,  _
                    ByVal _Amount_payable_per_single_item__local_currency_ As String,  _
                    ByVal _Amount_payable_per_single_item__with_ISO_currency_code_ As String,  _
                    ByVal Customer_Purchase_Order_Number As String,  _
                    ByVal Consignment_Number As String,  _
                    ByVal Bill_of_Lading_number As String,  _
                    ByVal Routing_code As String,  _
                    ByVal _Ship_ToDeliver_To_Location_Code__Global_Location_Number_ As String,  _
                    ByVal _Bill_ToInvoice_Location_Code__Global_Location_Number_ As String,  _
                    ByVal _Purchase_From_Location_Code__Global_Location_Number_ As String,  _
                    ByVal _Ship_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_ As String,  _
                    ByVal _Identification_of_a_physical_location__Global_Location_Number_ As String,  _
                    ByVal _Ship_ToDeliver_To_Postal_Code__Single_Postal_Authority_ As String,  _
                    ByVal _Ship_ToDeliver_To_Postal_Code__with_ISO_country_code_ As String,  _
                    ByVal _Country_of_Origin__ISO_country_code_ As String,  _
                    ByVal Country_or_countries_of_initial_processing As String,  _
                    ByVal Country_of_processing As String,  _
                    ByVal Country_of_disassembly As String,  _
                    ByVal Country_of_full_process_chain As String,  _
                    ByVal _NATO_Stock_Number__NSN_ As String,  _
                    ByVal UNECE_Meat_Carcasses_and_cuts_classification As String,  _
                    ByVal expiration_date_and_time As String,  _
                    ByVal Active_Potency As String,  _
                    ByVal Processor_approval_ As String,  _
                    ByVal _Roll_Products__WidthLengthCore_DiameterDirectionSplices As String,  _
                    ByVal Mobile_phone_identifier As String,  _
                    ByVal Global_Returnable_Asset_Identifier As String,  _
                    ByVal Global_Individual_Asset_Identifier As String,  _
                    ByVal Price_per_Unit_of_Measure As String,  _
                    ByVal identification_of_the_components_of_an_item As String,  _
                    ByVal International_Bank_Account_Number As String,  _
                    ByVal Datetime_of_production As String,  _
                    ByVal Global_Service_Relationship_Number As String,  _
                    ByVal Payment_slip_reference_number As String,  _
                    ByVal Coupon_Extended_Code_Number_System_and_Offer As String,  _
                    ByVal Coupon_Extended_Code_Number_System_Offer_End_of_Offer As String,  _
                    ByVal Coupon_Extended_Code_Number_System_preceded_by_0 As String,  _
                    ByVal _Coupon_code_ID__North_America_ As String,  _
                    ByVal Extended_Packaging_URL As String,  _
                    ByVal Mutually_Agreed_Between_Trading_Partners As String,  _
                    ByVal Internal_Company_Codes1 As String,  _
                    ByVal Internal_Company_Codes2 As String,  _
                    ByVal Internal_Company_Codes3 As String,  _
                    ByVal Internal_Company_Codes4 As String,  _
                    ByVal Internal_Company_Codes5 As String,  _
                    ByVal Internal_Company_Codes6 As String,  _
                    ByVal Internal_Company_Codes7 As String,  _
                    ByVal Internal_Company_Codes8 As String,  _
                    ByVal Internal_Company_Codes9 As String) As idataRow
            Dim rowidataRow As idataRow = CType(Me.NewRow,idataRow)
            Dim columnValuesArray() As Object = New Object() {SSCC, GS1, Best_before, Count, Country, _Date, Lot, ProductVariant, Batch_Numbers, Production_Date_, Packaging_Date_, Expiration_Date_, Serial_Number, _HIBCC_Quantity__Date__Batch_and_Link, Quantity_Each, Additional_Product_Identification, Customer_Part_Number, Made_to_Order_Variation_Number, Secondary_Serial_Number, Reference_to_Source_Entity, Global_Document_Type_Identifier, GLN_Extension_Component, _Global_Coupon_Number__GCN_, _Product_Net_Weight_kg_, _Product_Length_1st_Dimension_m_, _Product_Width_Diameter_2nd_Dimension_m_, _Product_Depth_Thickness_Height_3rd_Dimension_m_, _Product_Area__square_m_, _Product_Net_Volume__lit_, _Product_Net_Volume___cubic_m_, Product_Net_Weight_pounds, _Product_Length1st_Dimension__inches_, _Product_Length1st_Dimension__feet_, _Product_Length1st_Dimension__yards_, _Product_WidthDiameter2nd_Dimension_inches_, _Product_WidthDiameter2nd_Dimension_feet_, _Product_WidthDiameter2nd_Dimension_yards_, _Product_DepthThicknessHeight3rd_Dimension_inches_, _Product_DepthThicknessHeight3rd_Dimension_feet_, _Product_DepthThickness3rd_Dimension_yards_, _Container_Gross_Weight__kg_, _Container_Length1st_Dimension__M_, _Container_WidthDiameter2nd_Dimension__M_, _Container_DepthThickness3rd_Dimension__M_, _Container_Area__Square_M_, _Container_Gross_Volume__Lit_, _Container_Gross_Volume__Cubic_M_, _Container_Gross_Weight__Pounds_, _Container_Length1st_Dimension_inches_, _Container_Length1st_Dimension_feet_, _Container_Length1st_Dimension__yards_, _Container_WidthDiameter2nd_Dimension_inches_, _Container_WidthDiameter2nd_Dimension_feet_, _Container_WidthDiameter2nd_Dimension_yards_, _Container_DepthThicknessHeight3rd_Dimension_inches_, _Container_DepthThicknessHeight3rd_Dimension_feet_, _Container_DepthThicknessHeight3rd_Dimension_yards_, _Product_Area__Square_Inches_, _Product_Area__Square_Feet_, _Product_Area__Square_Yards_, _Container_Area__Square_Inches_, _Container_Area__Square_Feet_, _Container_Area__Square_Yards_, _Net_Weight__Troy_Ounces_, _Net_WeightVolume__Ounces_, _Product_Volume__Quarts_, _Product_Volume__Gallons_, _Container_Gross_Volume__Quarts_, _Container_Gross_Volume__U_S__Gallons_, _Product_Volume__Cubic_Inches_, _Product_Volume__Cubic_Feet_, _Product_Volume__Cubic_Yards_, _Container_Gross_Volume__Cubic_Inches_, _Container_Gross_Volume__Cubic_Feet_, _Container_Gross_Volume__Cubic_Yards_, _Amount_payable__local_currency_, _Amount_payable__with_ISO_currency_code_, _Amount_payable_per_single_item__local_currency_, _Amount_payable_per_single_item__with_ISO_currency_code_, Customer_Purchase_Order_Number, Consignment_Number, Bill_of_Lading_number, Routing_code, _Ship_ToDeliver_To_Location_Code__Global_Location_Number_, _Bill_ToInvoice_Location_Code__Global_Location_Number_, _Purchase_From_Location_Code__Global_Location_Number_, _Ship_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_, _Identification_of_a_physical_location__Global_Location_Number_, _Ship_ToDeliver_To_Postal_Code__Single_Postal_Authority_, _Ship_ToDeliver_To_Postal_Code__with_ISO_country_code_, _Country_of_Origin__ISO_country_code_, Country_or_countries_of_initial_processing, Country_of_processing, Country_of_disassembly, Country_of_full_process_chain, _NATO_Stock_Number__NSN_, UNECE_Meat_Carcasses_and_cuts_classification, expiration_date_and_time, Active_Potency, Processor_approval_, _Roll_Products__WidthLengthCore_DiameterDirectionSplices, Mobile_phone_identifier, Global_Returnable_Asset_Identifier, Global_Individual_Asset_Identifier, Price_per_Unit_of_Measure, identification_of_the_components_of_an_item, International_Bank_Account_Number, Datetime_of_production, Global_Service_Relationship_Number, Payment_slip_reference_number, Coupon_Extended_Code_Number_System_and_Offer, Coupon_Extended_Code_Number_System_Offer_End_of_Offer, Coupon_Extended_Code_Number_System_preceded_by_0, _Coupon_code_ID__North_America_, Extended_Packaging_URL, Mutually_Agreed_Between_Trading_Partners, Internal_Company_Codes1, Internal_Company_Codes2, Internal_Company_Codes3, Internal_Company_Codes4, Internal_Company_Codes5, Internal_Company_Codes6, Internal_Company_Codes7, Internal_Company_Codes8, Internal_Company_Codes9, Nothing}
            rowidataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowidataRow)
            Return rowidataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByint(ByVal int As Integer) As idataRow
            Return CType(Me.Rows.Find(New Object() {int}),idataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As idataDataTable = CType(MyBase.Clone,idataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New idataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSSCC = MyBase.Columns("SSCC")
            Me.columnGS1 = MyBase.Columns("GS1")
            Me.columnBest_before = MyBase.Columns("Best before")
            Me.columnCount = MyBase.Columns("Count")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnLot = MyBase.Columns("Lot")
            Me.columnProductVariant = MyBase.Columns("ProductVariant")
            Me.columnBatch_Numbers = MyBase.Columns("Batch Numbers")
            Me.columnProduction_Date_ = MyBase.Columns("Production Date ")
            Me.columnPackaging_Date_ = MyBase.Columns("Packaging Date ")
            Me.columnExpiration_Date_ = MyBase.Columns("Expiration Date ")
            Me.columnSerial_Number = MyBase.Columns("Serial Number")
            Me._columnHIBCC_Quantity__Date__Batch_and_Link = MyBase.Columns("HIBCC Quantity, Date, Batch and Link")
            Me.columnQuantity_Each = MyBase.Columns("Quantity Each")
            Me.columnAdditional_Product_Identification = MyBase.Columns("Additional Product Identification")
            Me.columnCustomer_Part_Number = MyBase.Columns("Customer Part Number")
            Me.columnMade_to_Order_Variation_Number = MyBase.Columns("Made to Order Variation Number")
            Me.columnSecondary_Serial_Number = MyBase.Columns("Secondary Serial Number")
            Me.columnReference_to_Source_Entity = MyBase.Columns("Reference to Source Entity")
            Me.columnGlobal_Document_Type_Identifier = MyBase.Columns("Global Document Type Identifier")
            Me.columnGLN_Extension_Component = MyBase.Columns("GLN Extension Component")
            Me._columnGlobal_Coupon_Number__GCN_ = MyBase.Columns("Global Coupon Number (GCN)")
            Me._columnProduct_Net_Weight_kg_ = MyBase.Columns("Product Net Weight(kg)")
            Me._columnProduct_Length_1st_Dimension_m_ = MyBase.Columns("Product Length/1st Dimension(m)")
            Me._columnProduct_Width_Diameter_2nd_Dimension_m_ = MyBase.Columns("Product Width/Diameter/2nd Dimension(m)")
            Me._columnProduct_Depth_Thickness_Height_3rd_Dimension_m_ = MyBase.Columns("Product Depth/Thickness/Height/3rd Dimension(m)")
            Me._columnProduct_Area__square_m_ = MyBase.Columns("Product Area (square m)")
            Me._columnProduct_Net_Volume__lit_ = MyBase.Columns("Product Net Volume (lit)")
            Me._columnProduct_Net_Volume___cubic_m_ = MyBase.Columns("Product Net Volume  (cubic m)")
            Me.columnProduct_Net_Weight_pounds = MyBase.Columns("Product Net Weight pounds")
            Me._columnProduct_Length1st_Dimension__inches_ = MyBase.Columns("Product Length1st Dimension (inches)")
            Me._columnProduct_Length1st_Dimension__feet_ = MyBase.Columns("Product Length1st Dimension (feet)")
            Me._columnProduct_Length1st_Dimension__yards_ = MyBase.Columns("Product Length1st Dimension (yards)")
            Me._columnProduct_WidthDiameter2nd_Dimension_inches_ = MyBase.Columns("Product WidthDiameter2nd Dimension(inches)")
            Me._columnProduct_WidthDiameter2nd_Dimension_feet_ = MyBase.Columns("Product WidthDiameter2nd Dimension(feet)")
            Me._columnProduct_WidthDiameter2nd_Dimension_yards_ = MyBase.Columns("Product WidthDiameter2nd Dimension(yards)")
            Me._columnProduct_DepthThicknessHeight3rd_Dimension_inches_ = MyBase.Columns("Product DepthThicknessHeight3rd Dimension(inches)")
            Me._columnProduct_DepthThicknessHeight3rd_Dimension_feet_ = MyBase.Columns("Product DepthThicknessHeight3rd Dimension(feet)")
            Me._columnProduct_DepthThickness3rd_Dimension_yards_ = MyBase.Columns("Product DepthThickness3rd Dimension(yards)")
            Me._columnContainer_Gross_Weight__kg_ = MyBase.Columns("Container Gross Weight (kg)")
            Me._columnContainer_Length1st_Dimension__M_ = MyBase.Columns("Container Length1st Dimension (M)")
            Me._columnContainer_WidthDiameter2nd_Dimension__M_ = MyBase.Columns("Container WidthDiameter2nd Dimension (M)")
            Me._columnContainer_DepthThickness3rd_Dimension__M_ = MyBase.Columns("Container DepthThickness3rd Dimension (M)")
            Me._columnContainer_Area__Square_M_ = MyBase.Columns("Container Area (Square M)")
            Me._columnContainer_Gross_Volume__Lit_ = MyBase.Columns("Container Gross Volume (Lit)")
            Me._columnContainer_Gross_Volume__Cubic_M_ = MyBase.Columns("Container Gross Volume (Cubic M)")
            Me._columnContainer_Gross_Weight__Pounds_ = MyBase.Columns("Container Gross Weight (Pounds)")
            Me._columnContainer_Length1st_Dimension_inches_ = MyBase.Columns("Container Length1st Dimension(inches)")
            Me._columnContainer_Length1st_Dimension_feet_ = MyBase.Columns("Container Length1st Dimension(feet)")
            Me._columnContainer_Length1st_Dimension__yards_ = MyBase.Columns("Container Length1st Dimension (yards)")
            Me._columnContainer_WidthDiameter2nd_Dimension_inches_ = MyBase.Columns("Container WidthDiameter2nd Dimension(inches)")
            Me._columnContainer_WidthDiameter2nd_Dimension_feet_ = MyBase.Columns("Container WidthDiameter2nd Dimension(feet)")
            Me._columnContainer_WidthDiameter2nd_Dimension_yards_ = MyBase.Columns("Container WidthDiameter2nd Dimension(yards)")
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_inches_ = MyBase.Columns("Container DepthThicknessHeight3rd Dimension(inches)")
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_feet_ = MyBase.Columns("Container DepthThicknessHeight3rd Dimension(feet)")
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_yards_ = MyBase.Columns("Container DepthThicknessHeight3rd Dimension(yards)")
            Me._columnProduct_Area__Square_Inches_ = MyBase.Columns("Product Area (Square Inches)")
            Me._columnProduct_Area__Square_Feet_ = MyBase.Columns("Product Area (Square Feet)")
            Me._columnProduct_Area__Square_Yards_ = MyBase.Columns("Product Area (Square Yards)")
            Me._columnContainer_Area__Square_Inches_ = MyBase.Columns("Container Area (Square Inches)")
            Me._columnContainer_Area__Square_Feet_ = MyBase.Columns("Container Area (Square Feet)")
            Me._columnContainer_Area__Square_Yards_ = MyBase.Columns("Container Area (Square Yards)")
            Me._columnNet_Weight__Troy_Ounces_ = MyBase.Columns("Net Weight (Troy Ounces)")
            Me._columnNet_WeightVolume__Ounces_ = MyBase.Columns("Net WeightVolume (Ounces)")
            Me._columnProduct_Volume__Quarts_ = MyBase.Columns("Product Volume (Quarts)")
            Me._columnProduct_Volume__Gallons_ = MyBase.Columns("Product Volume (Gallons)")
            Me._columnContainer_Gross_Volume__Quarts_ = MyBase.Columns("Container Gross Volume (Quarts)")
            Me._columnContainer_Gross_Volume__U_S__Gallons_ = MyBase.Columns("Container Gross Volume (U_S_ Gallons)")
            Me._columnProduct_Volume__Cubic_Inches_ = MyBase.Columns("Product Volume (Cubic Inches)")
            Me._columnProduct_Volume__Cubic_Feet_ = MyBase.Columns("Product Volume (Cubic Feet)")
            Me._columnProduct_Volume__Cubic_Yards_ = MyBase.Columns("Product Volume (Cubic Yards)")
            Me._columnContainer_Gross_Volume__Cubic_Inches_ = MyBase.Columns("Container Gross Volume (Cubic Inches)")
            Me._columnContainer_Gross_Volume__Cubic_Feet_ = MyBase.Columns("Container Gross Volume (Cubic Feet)")
            Me._columnContainer_Gross_Volume__Cubic_Yards_ = MyBase.Columns("Container Gross Volume (Cubic Yards)")
            Me._columnAmount_payable__local_currency_ = MyBase.Columns("Amount payable (local currency)")
            Me._columnAmount_payable__with_ISO_currency_code_ = MyBase.Columns("Amount payable (with ISO currency code)")
            Me._columnAmount_payable_per_single_item__local_currency_ = MyBase.Columns("Amount payable per single item (local currency)")
            Me._columnAmount_payable_per_single_item__with_ISO_currency_code_ = MyBase.Columns("Amount payable per single item (with ISO currency code)")
            Me.columnCustomer_Purchase_Order_Number = MyBase.Columns("Customer Purchase Order Number")
            Me.columnConsignment_Number = MyBase.Columns("Consignment Number")
            Me.columnBill_of_Lading_number = MyBase.Columns("Bill of Lading number")
            Me.columnRouting_code = MyBase.Columns("Routing code")
            Me._columnShip_ToDeliver_To_Location_Code__Global_Location_Number_ = MyBase.Columns("Ship ToDeliver To Location Code (Global Location Number)")
            Me._columnBill_ToInvoice_Location_Code__Global_Location_Number_ = MyBase.Columns("Bill ToInvoice Location Code (Global Location Number)")
            Me._columnPurchase_From_Location_Code__Global_Location_Number_ = MyBase.Columns("Purchase From Location Code (Global Location Number)")
            Me._columnShip_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_ = MyBase.Columns("Ship for Deliver for or Forward to Location Code (Global Location Number)")
            Me._columnIdentification_of_a_physical_location__Global_Location_Number_ = MyBase.Columns("Identification of a physical location (Global Location Number)")
            Me._columnShip_ToDeliver_To_Postal_Code__Single_Postal_Authority_ = MyBase.Columns("Ship ToDeliver To Postal Code (Single Postal Authority)")
            Me._columnShip_ToDeliver_To_Postal_Code__with_ISO_country_code_ = MyBase.Columns("Ship ToDeliver To Postal Code (with ISO country code)")
            Me._columnCountry_of_Origin__ISO_country_code_ = MyBase.Columns("Country of Origin (ISO country code)")
            Me.columnCountry_or_countries_of_initial_processing = MyBase.Columns("Country or countries of initial processing")
            Me.columnCountry_of_processing = MyBase.Columns("Country of processing")
            Me.columnCountry_of_disassembly = MyBase.Columns("Country of disassembly")
            Me.columnCountry_of_full_process_chain = MyBase.Columns("Country of full process chain")
            Me._columnNATO_Stock_Number__NSN_ = MyBase.Columns("NATO Stock Number (NSN)")
            Me.columnUNECE_Meat_Carcasses_and_cuts_classification = MyBase.Columns("UNECE Meat Carcasses and cuts classification")
            Me.columnexpiration_date_and_time = MyBase.Columns("expiration date and time")
            Me.columnActive_Potency = MyBase.Columns("Active Potency")
            Me.columnProcessor_approval_ = MyBase.Columns("Processor approval ")
            Me._columnRoll_Products__WidthLengthCore_DiameterDirectionSplices = MyBase.Columns("Roll Products: WidthLengthCore DiameterDirectionSplices")
            Me.columnMobile_phone_identifier = MyBase.Columns("Mobile phone identifier")
            Me.columnGlobal_Returnable_Asset_Identifier = MyBase.Columns("Global Returnable Asset Identifier")
            Me.columnGlobal_Individual_Asset_Identifier = MyBase.Columns("Global Individual Asset Identifier")
            Me.columnPrice_per_Unit_of_Measure = MyBase.Columns("Price per Unit of Measure")
            Me.columnidentification_of_the_components_of_an_item = MyBase.Columns("identification of the components of an item")
            Me.columnInternational_Bank_Account_Number = MyBase.Columns("International Bank Account Number")
            Me.columnDatetime_of_production = MyBase.Columns("Datetime of production")
            Me.columnGlobal_Service_Relationship_Number = MyBase.Columns("Global Service Relationship Number")
            Me.columnPayment_slip_reference_number = MyBase.Columns("Payment slip reference number")
            Me.columnCoupon_Extended_Code_Number_System_and_Offer = MyBase.Columns("Coupon Extended Code Number System and Offer")
            Me.columnCoupon_Extended_Code_Number_System_Offer_End_of_Offer = MyBase.Columns("Coupon Extended Code Number System Offer End of Offer")
            Me.columnCoupon_Extended_Code_Number_System_preceded_by_0 = MyBase.Columns("Coupon Extended Code Number System preceded by 0")
            Me._columnCoupon_code_ID__North_America_ = MyBase.Columns("Coupon code ID (North America)")
            Me.columnExtended_Packaging_URL = MyBase.Columns("Extended Packaging URL")
            Me.columnMutually_Agreed_Between_Trading_Partners = MyBase.Columns("Mutually Agreed Between Trading Partners")
            Me.columnInternal_Company_Codes1 = MyBase.Columns("Internal Company Codes1")
            Me.columnInternal_Company_Codes2 = MyBase.Columns("Internal Company Codes2")
            Me.columnInternal_Company_Codes3 = MyBase.Columns("Internal Company Codes3")
            Me.columnInternal_Company_Codes4 = MyBase.Columns("Internal Company Codes4")
            Me.columnInternal_Company_Codes5 = MyBase.Columns("Internal Company Codes5")
            Me.columnInternal_Company_Codes6 = MyBase.Columns("Internal Company Codes6")
            Me.columnInternal_Company_Codes7 = MyBase.Columns("Internal Company Codes7")
            Me.columnInternal_Company_Codes8 = MyBase.Columns("Internal Company Codes8")
            Me.columnInternal_Company_Codes9 = MyBase.Columns("Internal Company Codes9")
            Me.columnint = MyBase.Columns("int")
        End Sub
        
    End Class
    
End Class
