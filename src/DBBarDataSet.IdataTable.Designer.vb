Partial Public Class DBBarDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class idataDataTable
        Inherits Global.System.Data.TypedTableBase(Of idataRow)
        
        Private columnSSCC As Global.System.Data.DataColumn
        
        Private columnGS1 As Global.System.Data.DataColumn
        
        Private columnBest_before As Global.System.Data.DataColumn
        
        Private columnCount As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnLot As Global.System.Data.DataColumn
        
        Private columnProductVariant As Global.System.Data.DataColumn
        
        Private columnBatch_Numbers As Global.System.Data.DataColumn
        
        Private columnProduction_Date_ As Global.System.Data.DataColumn
        
        Private columnPackaging_Date_ As Global.System.Data.DataColumn
        
        Private columnExpiration_Date_ As Global.System.Data.DataColumn
        
        Private columnSerial_Number As Global.System.Data.DataColumn
        
        Private _columnHIBCC_Quantity__Date__Batch_and_Link As Global.System.Data.DataColumn
        
        Private columnQuantity_Each As Global.System.Data.DataColumn
        
        Private columnAdditional_Product_Identification As Global.System.Data.DataColumn
        
        Private columnCustomer_Part_Number As Global.System.Data.DataColumn
        
        Private columnMade_to_Order_Variation_Number As Global.System.Data.DataColumn
        
        Private columnSecondary_Serial_Number As Global.System.Data.DataColumn
        
        Private columnReference_to_Source_Entity As Global.System.Data.DataColumn
        
        Private columnGlobal_Document_Type_Identifier As Global.System.Data.DataColumn
        
        Private columnGLN_Extension_Component As Global.System.Data.DataColumn
        
        Private _columnGlobal_Coupon_Number__GCN_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Net_Weight_kg_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Length_1st_Dimension_m_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Width_Diameter_2nd_Dimension_m_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Depth_Thickness_Height_3rd_Dimension_m_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Area__square_m_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Net_Volume__lit_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Net_Volume___cubic_m_ As Global.System.Data.DataColumn
        
        Private columnProduct_Net_Weight_pounds As Global.System.Data.DataColumn
        
        Private _columnProduct_Length1st_Dimension__inches_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Length1st_Dimension__feet_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Length1st_Dimension__yards_ As Global.System.Data.DataColumn
        
        Private _columnProduct_WidthDiameter2nd_Dimension_inches_ As Global.System.Data.DataColumn
        
        Private _columnProduct_WidthDiameter2nd_Dimension_feet_ As Global.System.Data.DataColumn
        
        Private _columnProduct_WidthDiameter2nd_Dimension_yards_ As Global.System.Data.DataColumn
        
        Private _columnProduct_DepthThicknessHeight3rd_Dimension_inches_ As Global.System.Data.DataColumn
        
        Private _columnProduct_DepthThicknessHeight3rd_Dimension_feet_ As Global.System.Data.DataColumn
        
        Private _columnProduct_DepthThickness3rd_Dimension_yards_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Gross_Weight__kg_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Length1st_Dimension__M_ As Global.System.Data.DataColumn
        
        Private _columnContainer_WidthDiameter2nd_Dimension__M_ As Global.System.Data.DataColumn
        
        Private _columnContainer_DepthThickness3rd_Dimension__M_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Area__Square_M_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Gross_Volume__Lit_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Gross_Volume__Cubic_M_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Gross_Weight__Pounds_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Length1st_Dimension_inches_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Length1st_Dimension_feet_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Length1st_Dimension__yards_ As Global.System.Data.DataColumn
        
        Private _columnContainer_WidthDiameter2nd_Dimension_inches_ As Global.System.Data.DataColumn
        
        Private _columnContainer_WidthDiameter2nd_Dimension_feet_ As Global.System.Data.DataColumn
        
        Private _columnContainer_WidthDiameter2nd_Dimension_yards_ As Global.System.Data.DataColumn
        
        Private _columnContainer_DepthThicknessHeight3rd_Dimension_inches_ As Global.System.Data.DataColumn
        
        Private _columnContainer_DepthThicknessHeight3rd_Dimension_feet_ As Global.System.Data.DataColumn
        
        Private _columnContainer_DepthThicknessHeight3rd_Dimension_yards_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Area__Square_Inches_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Area__Square_Feet_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Area__Square_Yards_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Area__Square_Inches_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Area__Square_Feet_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Area__Square_Yards_ As Global.System.Data.DataColumn
        
        Private _columnNet_Weight__Troy_Ounces_ As Global.System.Data.DataColumn
        
        Private _columnNet_WeightVolume__Ounces_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Volume__Quarts_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Volume__Gallons_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Gross_Volume__Quarts_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Gross_Volume__U_S__Gallons_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Volume__Cubic_Inches_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Volume__Cubic_Feet_ As Global.System.Data.DataColumn
        
        Private _columnProduct_Volume__Cubic_Yards_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Gross_Volume__Cubic_Inches_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Gross_Volume__Cubic_Feet_ As Global.System.Data.DataColumn
        
        Private _columnContainer_Gross_Volume__Cubic_Yards_ As Global.System.Data.DataColumn
        
        Private _columnAmount_payable__local_currency_ As Global.System.Data.DataColumn
        
        Private _columnAmount_payable__with_ISO_currency_code_ As Global.System.Data.DataColumn
        
        Private _columnAmount_payable_per_single_item__local_currency_ As Global.System.Data.DataColumn
        
        Private _columnAmount_payable_per_single_item__with_ISO_currency_code_ As Global.System.Data.DataColumn
        
        Private columnCustomer_Purchase_Order_Number As Global.System.Data.DataColumn
        
        Private columnConsignment_Number As Global.System.Data.DataColumn
        
        Private columnBill_of_Lading_number As Global.System.Data.DataColumn
        
        Private columnRouting_code As Global.System.Data.DataColumn
        
        Private _columnShip_ToDeliver_To_Location_Code__Global_Location_Number_ As Global.System.Data.DataColumn
        
        Private _columnBill_ToInvoice_Location_Code__Global_Location_Number_ As Global.System.Data.DataColumn
        
        Private _columnPurchase_From_Location_Code__Global_Location_Number_ As Global.System.Data.DataColumn
        
        Private _columnShip_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_ As Global.System.Data.DataColumn
        
        Private _columnIdentification_of_a_physical_location__Global_Location_Number_ As Global.System.Data.DataColumn
        
        Private _columnShip_ToDeliver_To_Postal_Code__Single_Postal_Authority_ As Global.System.Data.DataColumn
        
        Private _columnShip_ToDeliver_To_Postal_Code__with_ISO_country_code_ As Global.System.Data.DataColumn
        
        Private _columnCountry_of_Origin__ISO_country_code_ As Global.System.Data.DataColumn
        
        Private columnCountry_or_countries_of_initial_processing As Global.System.Data.DataColumn
        
        Private columnCountry_of_processing As Global.System.Data.DataColumn
        
        Private columnCountry_of_disassembly As Global.System.Data.DataColumn
        
        Private columnCountry_of_full_process_chain As Global.System.Data.DataColumn
        
        Private _columnNATO_Stock_Number__NSN_ As Global.System.Data.DataColumn
        
        Private columnUNECE_Meat_Carcasses_and_cuts_classification As Global.System.Data.DataColumn
        
        Private columnexpiration_date_and_time As Global.System.Data.DataColumn
        
        Private columnActive_Potency As Global.System.Data.DataColumn
        
        Private columnProcessor_approval_ As Global.System.Data.DataColumn
        
        Private _columnRoll_Products__WidthLengthCore_DiameterDirectionSplices As Global.System.Data.DataColumn
        
        Private columnMobile_phone_identifier As Global.System.Data.DataColumn
        
        Private columnGlobal_Returnable_Asset_Identifier As Global.System.Data.DataColumn
        
        Private columnGlobal_Individual_Asset_Identifier As Global.System.Data.DataColumn
        
        Private columnPrice_per_Unit_of_Measure As Global.System.Data.DataColumn
        
        Private columnidentification_of_the_components_of_an_item As Global.System.Data.DataColumn
        
        Private columnInternational_Bank_Account_Number As Global.System.Data.DataColumn
        
        Private columnDatetime_of_production As Global.System.Data.DataColumn
        
        Private columnGlobal_Service_Relationship_Number As Global.System.Data.DataColumn
        
        Private columnPayment_slip_reference_number As Global.System.Data.DataColumn
        
        Private columnCoupon_Extended_Code_Number_System_and_Offer As Global.System.Data.DataColumn
        
        Private columnCoupon_Extended_Code_Number_System_Offer_End_of_Offer As Global.System.Data.DataColumn
        
        Private columnCoupon_Extended_Code_Number_System_preceded_by_0 As Global.System.Data.DataColumn
        
        Private _columnCoupon_code_ID__North_America_ As Global.System.Data.DataColumn
        
        Private columnExtended_Packaging_URL As Global.System.Data.DataColumn
        
        Private columnMutually_Agreed_Between_Trading_Partners As Global.System.Data.DataColumn
        
        Private columnInternal_Company_Codes1 As Global.System.Data.DataColumn
        
        Private columnInternal_Company_Codes2 As Global.System.Data.DataColumn
        
        Private columnInternal_Company_Codes3 As Global.System.Data.DataColumn
        
        Private columnInternal_Company_Codes4 As Global.System.Data.DataColumn
        
        Private columnInternal_Company_Codes5 As Global.System.Data.DataColumn
        
        Private columnInternal_Company_Codes6 As Global.System.Data.DataColumn
        
        Private columnInternal_Company_Codes7 As Global.System.Data.DataColumn
        
        Private columnInternal_Company_Codes8 As Global.System.Data.DataColumn
        
        Private columnInternal_Company_Codes9 As Global.System.Data.DataColumn
        
        Private columnint As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "idata"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Best_beforeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBest_before
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProductVariantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductVariant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Batch_NumbersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatch_Numbers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Production_Date_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduction_Date_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Packaging_Date_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPackaging_Date_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expiration_Date_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpiration_Date_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _HIBCC_Quantity__Date__Batch_and_LinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnHIBCC_Quantity__Date__Batch_and_Link
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Quantity_EachColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity_Each
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Additional_Product_IdentificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdditional_Product_Identification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Customer_Part_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomer_Part_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Made_to_Order_Variation_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMade_to_Order_Variation_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Secondary_Serial_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecondary_Serial_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Reference_to_Source_EntityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_to_Source_Entity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Global_Document_Type_IdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobal_Document_Type_Identifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GLN_Extension_ComponentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLN_Extension_Component
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Global_Coupon_Number__GCN_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnGlobal_Coupon_Number__GCN_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Net_Weight_kg_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Net_Weight_kg_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Length_1st_Dimension_m_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Length_1st_Dimension_m_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Width_Diameter_2nd_Dimension_m_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Width_Diameter_2nd_Dimension_m_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Depth_Thickness_Height_3rd_Dimension_m_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Depth_Thickness_Height_3rd_Dimension_m_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Area__square_m_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Area__square_m_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Net_Volume__lit_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Net_Volume__lit_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Net_Volume___cubic_m_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Net_Volume___cubic_m_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Net_Weight_poundsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Net_Weight_pounds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Length1st_Dimension__inches_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Length1st_Dimension__inches_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Length1st_Dimension__feet_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Length1st_Dimension__feet_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Length1st_Dimension__yards_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Length1st_Dimension__yards_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_WidthDiameter2nd_Dimension_inches_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_WidthDiameter2nd_Dimension_inches_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_WidthDiameter2nd_Dimension_feet_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_WidthDiameter2nd_Dimension_feet_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_WidthDiameter2nd_Dimension_yards_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_WidthDiameter2nd_Dimension_yards_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_DepthThicknessHeight3rd_Dimension_inches_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_DepthThicknessHeight3rd_Dimension_inches_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_DepthThicknessHeight3rd_Dimension_feet_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_DepthThicknessHeight3rd_Dimension_feet_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_DepthThickness3rd_Dimension_yards_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_DepthThickness3rd_Dimension_yards_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Gross_Weight__kg_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Gross_Weight__kg_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Length1st_Dimension__M_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Length1st_Dimension__M_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_WidthDiameter2nd_Dimension__M_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_WidthDiameter2nd_Dimension__M_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_DepthThickness3rd_Dimension__M_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_DepthThickness3rd_Dimension__M_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Area__Square_M_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Area__Square_M_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Gross_Volume__Lit_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Gross_Volume__Lit_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Gross_Volume__Cubic_M_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Gross_Volume__Cubic_M_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Gross_Weight__Pounds_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Gross_Weight__Pounds_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Length1st_Dimension_inches_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Length1st_Dimension_inches_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Length1st_Dimension_feet_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Length1st_Dimension_feet_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Length1st_Dimension__yards_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Length1st_Dimension__yards_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_WidthDiameter2nd_Dimension_inches_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_WidthDiameter2nd_Dimension_inches_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_WidthDiameter2nd_Dimension_feet_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_WidthDiameter2nd_Dimension_feet_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_WidthDiameter2nd_Dimension_yards_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_WidthDiameter2nd_Dimension_yards_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_DepthThicknessHeight3rd_Dimension_inches_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_DepthThicknessHeight3rd_Dimension_inches_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_DepthThicknessHeight3rd_Dimension_feet_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_DepthThicknessHeight3rd_Dimension_feet_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_DepthThicknessHeight3rd_Dimension_yards_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_DepthThicknessHeight3rd_Dimension_yards_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Area__Square_Inches_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Area__Square_Inches_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Area__Square_Feet_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Area__Square_Feet_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Area__Square_Yards_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Area__Square_Yards_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Area__Square_Inches_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Area__Square_Inches_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Area__Square_Feet_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Area__Square_Feet_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Area__Square_Yards_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Area__Square_Yards_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Net_Weight__Troy_Ounces_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnNet_Weight__Troy_Ounces_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Net_WeightVolume__Ounces_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnNet_WeightVolume__Ounces_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Volume__Quarts_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Volume__Quarts_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Volume__Gallons_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Volume__Gallons_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Gross_Volume__Quarts_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Gross_Volume__Quarts_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Gross_Volume__U_S__Gallons_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Gross_Volume__U_S__Gallons_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Volume__Cubic_Inches_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Volume__Cubic_Inches_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Volume__Cubic_Feet_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Volume__Cubic_Feet_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Product_Volume__Cubic_Yards_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnProduct_Volume__Cubic_Yards_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Gross_Volume__Cubic_Inches_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Gross_Volume__Cubic_Inches_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Gross_Volume__Cubic_Feet_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Gross_Volume__Cubic_Feet_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Container_Gross_Volume__Cubic_Yards_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnContainer_Gross_Volume__Cubic_Yards_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Amount_payable__local_currency_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAmount_payable__local_currency_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Amount_payable__with_ISO_currency_code_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAmount_payable__with_ISO_currency_code_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Amount_payable_per_single_item__local_currency_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAmount_payable_per_single_item__local_currency_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Amount_payable_per_single_item__with_ISO_currency_code_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAmount_payable_per_single_item__with_ISO_currency_code_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Customer_Purchase_Order_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomer_Purchase_Order_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Consignment_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignment_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Bill_of_Lading_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBill_of_Lading_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Routing_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouting_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Ship_ToDeliver_To_Location_Code__Global_Location_Number_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnShip_ToDeliver_To_Location_Code__Global_Location_Number_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Bill_ToInvoice_Location_Code__Global_Location_Number_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnBill_ToInvoice_Location_Code__Global_Location_Number_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Purchase_From_Location_Code__Global_Location_Number_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnPurchase_From_Location_Code__Global_Location_Number_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Ship_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnShip_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Identification_of_a_physical_location__Global_Location_Number_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnIdentification_of_a_physical_location__Global_Location_Number_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Ship_ToDeliver_To_Postal_Code__Single_Postal_Authority_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnShip_ToDeliver_To_Postal_Code__Single_Postal_Authority_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Ship_ToDeliver_To_Postal_Code__with_ISO_country_code_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnShip_ToDeliver_To_Postal_Code__with_ISO_country_code_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Country_of_Origin__ISO_country_code_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCountry_of_Origin__ISO_country_code_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Country_or_countries_of_initial_processingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry_or_countries_of_initial_processing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Country_of_processingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry_of_processing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Country_of_disassemblyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry_of_disassembly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Country_of_full_process_chainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry_of_full_process_chain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _NATO_Stock_Number__NSN_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnNATO_Stock_Number__NSN_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNECE_Meat_Carcasses_and_cuts_classificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNECE_Meat_Carcasses_and_cuts_classification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property expiration_date_and_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexpiration_date_and_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Active_PotencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive_Potency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Processor_approval_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessor_approval_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Roll_Products__WidthLengthCore_DiameterDirectionSplicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnRoll_Products__WidthLengthCore_DiameterDirectionSplices
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mobile_phone_identifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobile_phone_identifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Global_Returnable_Asset_IdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobal_Returnable_Asset_Identifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Global_Individual_Asset_IdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobal_Individual_Asset_Identifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Price_per_Unit_of_MeasureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice_per_Unit_of_Measure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property identification_of_the_components_of_an_itemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidentification_of_the_components_of_an_item
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property International_Bank_Account_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternational_Bank_Account_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Datetime_of_productionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatetime_of_production
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Global_Service_Relationship_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlobal_Service_Relationship_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Payment_slip_reference_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayment_slip_reference_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Coupon_Extended_Code_Number_System_and_OfferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoupon_Extended_Code_Number_System_and_Offer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Coupon_Extended_Code_Number_System_Offer_End_of_OfferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoupon_Extended_Code_Number_System_Offer_End_of_Offer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Coupon_Extended_Code_Number_System_preceded_by_0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoupon_Extended_Code_Number_System_preceded_by_0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Coupon_code_ID__North_America_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCoupon_code_ID__North_America_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Extended_Packaging_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtended_Packaging_URL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mutually_Agreed_Between_Trading_PartnersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMutually_Agreed_Between_Trading_Partners
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Internal_Company_Codes1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternal_Company_Codes1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Internal_Company_Codes2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternal_Company_Codes2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Internal_Company_Codes3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternal_Company_Codes3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Internal_Company_Codes4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternal_Company_Codes4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Internal_Company_Codes5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternal_Company_Codes5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Internal_Company_Codes6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternal_Company_Codes6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Internal_Company_Codes7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternal_Company_Codes7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Internal_Company_Codes8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternal_Company_Codes8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Internal_Company_Codes9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInternal_Company_Codes9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property intColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnint
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event idataRowChanging As idataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event idataRowChanged As idataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event idataRowDeleting As idataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event idataRowDeleted As idataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddidataRow(ByVal row As idataRow)
            Me.Rows.Add(row)
        End Sub
        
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
