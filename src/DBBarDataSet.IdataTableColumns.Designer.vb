Option Strict Off
Option Explicit On

Partial Public Class DBBarDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class idataDataTable
        Inherits Global.System.Data.TypedTableBase(Of idataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSSCC = New Global.System.Data.DataColumn("SSCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSCC)
            Me.columnGS1 = New Global.System.Data.DataColumn("GS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS1)
            Me.columnBest_before = New Global.System.Data.DataColumn("Best before", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBest_before)
            Me.columnCount = New Global.System.Data.DataColumn("Count", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCount)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnLot = New Global.System.Data.DataColumn("Lot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLot)
            Me.columnProductVariant = New Global.System.Data.DataColumn("ProductVariant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductVariant)
            Me.columnBatch_Numbers = New Global.System.Data.DataColumn("Batch Numbers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatch_Numbers)
            Me.columnProduction_Date_ = New Global.System.Data.DataColumn("Production Date ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduction_Date_)
            Me.columnPackaging_Date_ = New Global.System.Data.DataColumn("Packaging Date ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPackaging_Date_)
            Me.columnExpiration_Date_ = New Global.System.Data.DataColumn("Expiration Date ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiration_Date_)
            Me.columnSerial_Number = New Global.System.Data.DataColumn("Serial Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_Number)
            Me._columnHIBCC_Quantity__Date__Batch_and_Link = New Global.System.Data.DataColumn("HIBCC Quantity, Date, Batch and Link", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnHIBCC_Quantity__Date__Batch_and_Link.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnHIBCC_Quantity__Date__Batch_and_Link")
            Me._columnHIBCC_Quantity__Date__Batch_and_Link.ExtendedProperties.Add("Generator_UserColumnName", "HIBCC Quantity, Date, Batch and Link")
            MyBase.Columns.Add(Me._columnHIBCC_Quantity__Date__Batch_and_Link)
            Me.columnQuantity_Each = New Global.System.Data.DataColumn("Quantity Each", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity_Each)
            Me.columnAdditional_Product_Identification = New Global.System.Data.DataColumn("Additional Product Identification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditional_Product_Identification)
            Me.columnCustomer_Part_Number = New Global.System.Data.DataColumn("Customer Part Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomer_Part_Number)
            Me.columnMade_to_Order_Variation_Number = New Global.System.Data.DataColumn("Made to Order Variation Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMade_to_Order_Variation_Number)
            Me.columnSecondary_Serial_Number = New Global.System.Data.DataColumn("Secondary Serial Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondary_Serial_Number)
            Me.columnReference_to_Source_Entity = New Global.System.Data.DataColumn("Reference to Source Entity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference_to_Source_Entity)
            Me.columnGlobal_Document_Type_Identifier = New Global.System.Data.DataColumn("Global Document Type Identifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobal_Document_Type_Identifier)
            Me.columnGLN_Extension_Component = New Global.System.Data.DataColumn("GLN Extension Component", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLN_Extension_Component)
            Me._columnGlobal_Coupon_Number__GCN_ = New Global.System.Data.DataColumn("Global Coupon Number (GCN)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnGlobal_Coupon_Number__GCN_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnGlobal_Coupon_Number__GCN_")
            Me._columnGlobal_Coupon_Number__GCN_.ExtendedProperties.Add("Generator_UserColumnName", "Global Coupon Number (GCN)")
            MyBase.Columns.Add(Me._columnGlobal_Coupon_Number__GCN_)
            Me._columnProduct_Net_Weight_kg_ = New Global.System.Data.DataColumn("Product Net Weight(kg)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Net_Weight_kg_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Net_Weight_kg_")
            Me._columnProduct_Net_Weight_kg_.ExtendedProperties.Add("Generator_UserColumnName", "Product Net Weight(kg)")
            MyBase.Columns.Add(Me._columnProduct_Net_Weight_kg_)
            Me._columnProduct_Length_1st_Dimension_m_ = New Global.System.Data.DataColumn("Product Length/1st Dimension(m)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Length_1st_Dimension_m_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Length_1st_Dimension_m_")
            Me._columnProduct_Length_1st_Dimension_m_.ExtendedProperties.Add("Generator_UserColumnName", "Product Length/1st Dimension(m)")
            MyBase.Columns.Add(Me._columnProduct_Length_1st_Dimension_m_)
            Me._columnProduct_Width_Diameter_2nd_Dimension_m_ = New Global.System.Data.DataColumn("Product Width/Diameter/2nd Dimension(m)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Width_Diameter_2nd_Dimension_m_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Width_Diameter_2nd_Dimension_m_")
            Me._columnProduct_Width_Diameter_2nd_Dimension_m_.ExtendedProperties.Add("Generator_UserColumnName", "Product Width/Diameter/2nd Dimension(m)")
            MyBase.Columns.Add(Me._columnProduct_Width_Diameter_2nd_Dimension_m_)
            Me._columnProduct_Depth_Thickness_Height_3rd_Dimension_m_ = New Global.System.Data.DataColumn("Product Depth/Thickness/Height/3rd Dimension(m)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Depth_Thickness_Height_3rd_Dimension_m_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Depth_Thickness_Height_3rd_Dimension_m_")
            Me._columnProduct_Depth_Thickness_Height_3rd_Dimension_m_.ExtendedProperties.Add("Generator_UserColumnName", "Product Depth/Thickness/Height/3rd Dimension(m)")
            MyBase.Columns.Add(Me._columnProduct_Depth_Thickness_Height_3rd_Dimension_m_)
            Me._columnProduct_Area__square_m_ = New Global.System.Data.DataColumn("Product Area (square m)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Area__square_m_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Area__square_m_")
            Me._columnProduct_Area__square_m_.ExtendedProperties.Add("Generator_UserColumnName", "Product Area (square m)")
            MyBase.Columns.Add(Me._columnProduct_Area__square_m_)
            Me._columnProduct_Net_Volume__lit_ = New Global.System.Data.DataColumn("Product Net Volume (lit)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Net_Volume__lit_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Net_Volume__lit_")
            Me._columnProduct_Net_Volume__lit_.ExtendedProperties.Add("Generator_UserColumnName", "Product Net Volume (lit)")
            MyBase.Columns.Add(Me._columnProduct_Net_Volume__lit_)
            Me._columnProduct_Net_Volume___cubic_m_ = New Global.System.Data.DataColumn("Product Net Volume  (cubic m)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Net_Volume___cubic_m_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Net_Volume___cubic_m_")
            Me._columnProduct_Net_Volume___cubic_m_.ExtendedProperties.Add("Generator_UserColumnName", "Product Net Volume  (cubic m)")
            MyBase.Columns.Add(Me._columnProduct_Net_Volume___cubic_m_)
            Me.columnProduct_Net_Weight_pounds = New Global.System.Data.DataColumn("Product Net Weight pounds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Net_Weight_pounds)
            Me._columnProduct_Length1st_Dimension__inches_ = New Global.System.Data.DataColumn("Product Length1st Dimension (inches)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Length1st_Dimension__inches_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Length1st_Dimension__inches_")
            Me._columnProduct_Length1st_Dimension__inches_.ExtendedProperties.Add("Generator_UserColumnName", "Product Length1st Dimension (inches)")
            MyBase.Columns.Add(Me._columnProduct_Length1st_Dimension__inches_)
            Me._columnProduct_Length1st_Dimension__feet_ = New Global.System.Data.DataColumn("Product Length1st Dimension (feet)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Length1st_Dimension__feet_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Length1st_Dimension__feet_")
            Me._columnProduct_Length1st_Dimension__feet_.ExtendedProperties.Add("Generator_UserColumnName", "Product Length1st Dimension (feet)")
            MyBase.Columns.Add(Me._columnProduct_Length1st_Dimension__feet_)
            Me._columnProduct_Length1st_Dimension__yards_ = New Global.System.Data.DataColumn("Product Length1st Dimension (yards)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Length1st_Dimension__yards_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Length1st_Dimension__yards_")
            Me._columnProduct_Length1st_Dimension__yards_.ExtendedProperties.Add("Generator_UserColumnName", "Product Length1st Dimension (yards)")
            MyBase.Columns.Add(Me._columnProduct_Length1st_Dimension__yards_)
            Me._columnProduct_WidthDiameter2nd_Dimension_inches_ = New Global.System.Data.DataColumn("Product WidthDiameter2nd Dimension(inches)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_WidthDiameter2nd_Dimension_inches_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_WidthDiameter2nd_Dimension_inches_")
            Me._columnProduct_WidthDiameter2nd_Dimension_inches_.ExtendedProperties.Add("Generator_UserColumnName", "Product WidthDiameter2nd Dimension(inches)")
            MyBase.Columns.Add(Me._columnProduct_WidthDiameter2nd_Dimension_inches_)
            Me._columnProduct_WidthDiameter2nd_Dimension_feet_ = New Global.System.Data.DataColumn("Product WidthDiameter2nd Dimension(feet)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_WidthDiameter2nd_Dimension_feet_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_WidthDiameter2nd_Dimension_feet_")
            Me._columnProduct_WidthDiameter2nd_Dimension_feet_.ExtendedProperties.Add("Generator_UserColumnName", "Product WidthDiameter2nd Dimension(feet)")
            MyBase.Columns.Add(Me._columnProduct_WidthDiameter2nd_Dimension_feet_)
            Me._columnProduct_WidthDiameter2nd_Dimension_yards_ = New Global.System.Data.DataColumn("Product WidthDiameter2nd Dimension(yards)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_WidthDiameter2nd_Dimension_yards_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_WidthDiameter2nd_Dimension_yards_")
            Me._columnProduct_WidthDiameter2nd_Dimension_yards_.ExtendedProperties.Add("Generator_UserColumnName", "Product WidthDiameter2nd Dimension(yards)")
            MyBase.Columns.Add(Me._columnProduct_WidthDiameter2nd_Dimension_yards_)
            Me._columnProduct_DepthThicknessHeight3rd_Dimension_inches_ = New Global.System.Data.DataColumn("Product DepthThicknessHeight3rd Dimension(inches)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_DepthThicknessHeight3rd_Dimension_inches_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_DepthThicknessHeight3rd_Dimension_inches_")
            Me._columnProduct_DepthThicknessHeight3rd_Dimension_inches_.ExtendedProperties.Add("Generator_UserColumnName", "Product DepthThicknessHeight3rd Dimension(inches)")
            MyBase.Columns.Add(Me._columnProduct_DepthThicknessHeight3rd_Dimension_inches_)
            Me._columnProduct_DepthThicknessHeight3rd_Dimension_feet_ = New Global.System.Data.DataColumn("Product DepthThicknessHeight3rd Dimension(feet)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_DepthThicknessHeight3rd_Dimension_feet_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_DepthThicknessHeight3rd_Dimension_feet_")
            Me._columnProduct_DepthThicknessHeight3rd_Dimension_feet_.ExtendedProperties.Add("Generator_UserColumnName", "Product DepthThicknessHeight3rd Dimension(feet)")
            MyBase.Columns.Add(Me._columnProduct_DepthThicknessHeight3rd_Dimension_feet_)
            Me._columnProduct_DepthThickness3rd_Dimension_yards_ = New Global.System.Data.DataColumn("Product DepthThickness3rd Dimension(yards)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_DepthThickness3rd_Dimension_yards_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_DepthThickness3rd_Dimension_yards_")
            Me._columnProduct_DepthThickness3rd_Dimension_yards_.ExtendedProperties.Add("Generator_UserColumnName", "Product DepthThickness3rd Dimension(yards)")
            MyBase.Columns.Add(Me._columnProduct_DepthThickness3rd_Dimension_yards_)
            Me._columnContainer_Gross_Weight__kg_ = New Global.System.Data.DataColumn("Container Gross Weight (kg)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Gross_Weight__kg_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Gross_Weight__kg_")
            Me._columnContainer_Gross_Weight__kg_.ExtendedProperties.Add("Generator_UserColumnName", "Container Gross Weight (kg)")
            MyBase.Columns.Add(Me._columnContainer_Gross_Weight__kg_)
            Me._columnContainer_Length1st_Dimension__M_ = New Global.System.Data.DataColumn("Container Length1st Dimension (M)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Length1st_Dimension__M_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Length1st_Dimension__M_")
            Me._columnContainer_Length1st_Dimension__M_.ExtendedProperties.Add("Generator_UserColumnName", "Container Length1st Dimension (M)")
            MyBase.Columns.Add(Me._columnContainer_Length1st_Dimension__M_)
            Me._columnContainer_WidthDiameter2nd_Dimension__M_ = New Global.System.Data.DataColumn("Container WidthDiameter2nd Dimension (M)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_WidthDiameter2nd_Dimension__M_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_WidthDiameter2nd_Dimension__M_")
            Me._columnContainer_WidthDiameter2nd_Dimension__M_.ExtendedProperties.Add("Generator_UserColumnName", "Container WidthDiameter2nd Dimension (M)")
            MyBase.Columns.Add(Me._columnContainer_WidthDiameter2nd_Dimension__M_)
            Me._columnContainer_DepthThickness3rd_Dimension__M_ = New Global.System.Data.DataColumn("Container DepthThickness3rd Dimension (M)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_DepthThickness3rd_Dimension__M_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_DepthThickness3rd_Dimension__M_")
            Me._columnContainer_DepthThickness3rd_Dimension__M_.ExtendedProperties.Add("Generator_UserColumnName", "Container DepthThickness3rd Dimension (M)")
            MyBase.Columns.Add(Me._columnContainer_DepthThickness3rd_Dimension__M_)
            Me._columnContainer_Area__Square_M_ = New Global.System.Data.DataColumn("Container Area (Square M)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Area__Square_M_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Area__Square_M_")
            Me._columnContainer_Area__Square_M_.ExtendedProperties.Add("Generator_UserColumnName", "Container Area (Square M)")
            MyBase.Columns.Add(Me._columnContainer_Area__Square_M_)
            Me._columnContainer_Gross_Volume__Lit_ = New Global.System.Data.DataColumn("Container Gross Volume (Lit)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Gross_Volume__Lit_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Gross_Volume__Lit_")
            Me._columnContainer_Gross_Volume__Lit_.ExtendedProperties.Add("Generator_UserColumnName", "Container Gross Volume (Lit)")
            MyBase.Columns.Add(Me._columnContainer_Gross_Volume__Lit_)
            Me._columnContainer_Gross_Volume__Cubic_M_ = New Global.System.Data.DataColumn("Container Gross Volume (Cubic M)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Gross_Volume__Cubic_M_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Gross_Volume__Cubic_M_")
            Me._columnContainer_Gross_Volume__Cubic_M_.ExtendedProperties.Add("Generator_UserColumnName", "Container Gross Volume (Cubic M)")
            MyBase.Columns.Add(Me._columnContainer_Gross_Volume__Cubic_M_)
            Me._columnContainer_Gross_Weight__Pounds_ = New Global.System.Data.DataColumn("Container Gross Weight (Pounds)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Gross_Weight__Pounds_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Gross_Weight__Pounds_")
            Me._columnContainer_Gross_Weight__Pounds_.ExtendedProperties.Add("Generator_UserColumnName", "Container Gross Weight (Pounds)")
            MyBase.Columns.Add(Me._columnContainer_Gross_Weight__Pounds_)
            Me._columnContainer_Length1st_Dimension_inches_ = New Global.System.Data.DataColumn("Container Length1st Dimension(inches)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Length1st_Dimension_inches_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Length1st_Dimension_inches_")
            Me._columnContainer_Length1st_Dimension_inches_.ExtendedProperties.Add("Generator_UserColumnName", "Container Length1st Dimension(inches)")
            MyBase.Columns.Add(Me._columnContainer_Length1st_Dimension_inches_)
            Me._columnContainer_Length1st_Dimension_feet_ = New Global.System.Data.DataColumn("Container Length1st Dimension(feet)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Length1st_Dimension_feet_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Length1st_Dimension_feet_")
            Me._columnContainer_Length1st_Dimension_feet_.ExtendedProperties.Add("Generator_UserColumnName", "Container Length1st Dimension(feet)")
            MyBase.Columns.Add(Me._columnContainer_Length1st_Dimension_feet_)
            Me._columnContainer_Length1st_Dimension__yards_ = New Global.System.Data.DataColumn("Container Length1st Dimension (yards)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Length1st_Dimension__yards_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Length1st_Dimension__yards_")
            Me._columnContainer_Length1st_Dimension__yards_.ExtendedProperties.Add("Generator_UserColumnName", "Container Length1st Dimension (yards)")
            MyBase.Columns.Add(Me._columnContainer_Length1st_Dimension__yards_)
            Me._columnContainer_WidthDiameter2nd_Dimension_inches_ = New Global.System.Data.DataColumn("Container WidthDiameter2nd Dimension(inches)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_WidthDiameter2nd_Dimension_inches_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_WidthDiameter2nd_Dimension_inches_")
            Me._columnContainer_WidthDiameter2nd_Dimension_inches_.ExtendedProperties.Add("Generator_UserColumnName", "Container WidthDiameter2nd Dimension(inches)")
            MyBase.Columns.Add(Me._columnContainer_WidthDiameter2nd_Dimension_inches_)
            Me._columnContainer_WidthDiameter2nd_Dimension_feet_ = New Global.System.Data.DataColumn("Container WidthDiameter2nd Dimension(feet)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_WidthDiameter2nd_Dimension_feet_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_WidthDiameter2nd_Dimension_feet_")
            Me._columnContainer_WidthDiameter2nd_Dimension_feet_.ExtendedProperties.Add("Generator_UserColumnName", "Container WidthDiameter2nd Dimension(feet)")
            MyBase.Columns.Add(Me._columnContainer_WidthDiameter2nd_Dimension_feet_)
            Me._columnContainer_WidthDiameter2nd_Dimension_yards_ = New Global.System.Data.DataColumn("Container WidthDiameter2nd Dimension(yards)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_WidthDiameter2nd_Dimension_yards_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_WidthDiameter2nd_Dimension_yards_")
            Me._columnContainer_WidthDiameter2nd_Dimension_yards_.ExtendedProperties.Add("Generator_UserColumnName", "Container WidthDiameter2nd Dimension(yards)")
            MyBase.Columns.Add(Me._columnContainer_WidthDiameter2nd_Dimension_yards_)
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_inches_ = New Global.System.Data.DataColumn("Container DepthThicknessHeight3rd Dimension(inches)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_inches_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_DepthThicknessHeight3rd_Dimension_inches_")
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_inches_.ExtendedProperties.Add("Generator_UserColumnName", "Container DepthThicknessHeight3rd Dimension(inches)")
            MyBase.Columns.Add(Me._columnContainer_DepthThicknessHeight3rd_Dimension_inches_)
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_feet_ = New Global.System.Data.DataColumn("Container DepthThicknessHeight3rd Dimension(feet)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_feet_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_DepthThicknessHeight3rd_Dimension_feet_")
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_feet_.ExtendedProperties.Add("Generator_UserColumnName", "Container DepthThicknessHeight3rd Dimension(feet)")
            MyBase.Columns.Add(Me._columnContainer_DepthThicknessHeight3rd_Dimension_feet_)
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_yards_ = New Global.System.Data.DataColumn("Container DepthThicknessHeight3rd Dimension(yards)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_yards_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_DepthThicknessHeight3rd_Dimension_yards_")
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_yards_.ExtendedProperties.Add("Generator_UserColumnName", "Container DepthThicknessHeight3rd Dimension(yards)")
            MyBase.Columns.Add(Me._columnContainer_DepthThicknessHeight3rd_Dimension_yards_)
            Me._columnProduct_Area__Square_Inches_ = New Global.System.Data.DataColumn("Product Area (Square Inches)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Area__Square_Inches_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Area__Square_Inches_")
            Me._columnProduct_Area__Square_Inches_.ExtendedProperties.Add("Generator_UserColumnName", "Product Area (Square Inches)")
            MyBase.Columns.Add(Me._columnProduct_Area__Square_Inches_)
            Me._columnProduct_Area__Square_Feet_ = New Global.System.Data.DataColumn("Product Area (Square Feet)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Area__Square_Feet_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Area__Square_Feet_")
            Me._columnProduct_Area__Square_Feet_.ExtendedProperties.Add("Generator_UserColumnName", "Product Area (Square Feet)")
            MyBase.Columns.Add(Me._columnProduct_Area__Square_Feet_)
            Me._columnProduct_Area__Square_Yards_ = New Global.System.Data.DataColumn("Product Area (Square Yards)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Area__Square_Yards_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Area__Square_Yards_")
            Me._columnProduct_Area__Square_Yards_.ExtendedProperties.Add("Generator_UserColumnName", "Product Area (Square Yards)")
            MyBase.Columns.Add(Me._columnProduct_Area__Square_Yards_)
            Me._columnContainer_Area__Square_Inches_ = New Global.System.Data.DataColumn("Container Area (Square Inches)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Area__Square_Inches_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Area__Square_Inches_")
            Me._columnContainer_Area__Square_Inches_.ExtendedProperties.Add("Generator_UserColumnName", "Container Area (Square Inches)")
            MyBase.Columns.Add(Me._columnContainer_Area__Square_Inches_)
            Me._columnContainer_Area__Square_Feet_ = New Global.System.Data.DataColumn("Container Area (Square Feet)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Area__Square_Feet_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Area__Square_Feet_")
            Me._columnContainer_Area__Square_Feet_.ExtendedProperties.Add("Generator_UserColumnName", "Container Area (Square Feet)")
            MyBase.Columns.Add(Me._columnContainer_Area__Square_Feet_)
            Me._columnContainer_Area__Square_Yards_ = New Global.System.Data.DataColumn("Container Area (Square Yards)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Area__Square_Yards_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Area__Square_Yards_")
            Me._columnContainer_Area__Square_Yards_.ExtendedProperties.Add("Generator_UserColumnName", "Container Area (Square Yards)")
            MyBase.Columns.Add(Me._columnContainer_Area__Square_Yards_)
            Me._columnNet_Weight__Troy_Ounces_ = New Global.System.Data.DataColumn("Net Weight (Troy Ounces)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnNet_Weight__Troy_Ounces_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnNet_Weight__Troy_Ounces_")
            Me._columnNet_Weight__Troy_Ounces_.ExtendedProperties.Add("Generator_UserColumnName", "Net Weight (Troy Ounces)")
            MyBase.Columns.Add(Me._columnNet_Weight__Troy_Ounces_)
            Me._columnNet_WeightVolume__Ounces_ = New Global.System.Data.DataColumn("Net WeightVolume (Ounces)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnNet_WeightVolume__Ounces_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnNet_WeightVolume__Ounces_")
            Me._columnNet_WeightVolume__Ounces_.ExtendedProperties.Add("Generator_UserColumnName", "Net WeightVolume (Ounces)")
            MyBase.Columns.Add(Me._columnNet_WeightVolume__Ounces_)
            Me._columnProduct_Volume__Quarts_ = New Global.System.Data.DataColumn("Product Volume (Quarts)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Volume__Quarts_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Volume__Quarts_")
            Me._columnProduct_Volume__Quarts_.ExtendedProperties.Add("Generator_UserColumnName", "Product Volume (Quarts)")
            MyBase.Columns.Add(Me._columnProduct_Volume__Quarts_)
            Me._columnProduct_Volume__Gallons_ = New Global.System.Data.DataColumn("Product Volume (Gallons)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Volume__Gallons_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Volume__Gallons_")
            Me._columnProduct_Volume__Gallons_.ExtendedProperties.Add("Generator_UserColumnName", "Product Volume (Gallons)")
            MyBase.Columns.Add(Me._columnProduct_Volume__Gallons_)
            Me._columnContainer_Gross_Volume__Quarts_ = New Global.System.Data.DataColumn("Container Gross Volume (Quarts)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Gross_Volume__Quarts_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Gross_Volume__Quarts_")
            Me._columnContainer_Gross_Volume__Quarts_.ExtendedProperties.Add("Generator_UserColumnName", "Container Gross Volume (Quarts)")
            MyBase.Columns.Add(Me._columnContainer_Gross_Volume__Quarts_)
            Me._columnContainer_Gross_Volume__U_S__Gallons_ = New Global.System.Data.DataColumn("Container Gross Volume (U_S_ Gallons)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Gross_Volume__U_S__Gallons_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Gross_Volume__U_S__Gallons_")
            Me._columnContainer_Gross_Volume__U_S__Gallons_.ExtendedProperties.Add("Generator_UserColumnName", "Container Gross Volume (U_S_ Gallons)")
            MyBase.Columns.Add(Me._columnContainer_Gross_Volume__U_S__Gallons_)
            Me._columnProduct_Volume__Cubic_Inches_ = New Global.System.Data.DataColumn("Product Volume (Cubic Inches)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Volume__Cubic_Inches_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Volume__Cubic_Inches_")
            Me._columnProduct_Volume__Cubic_Inches_.ExtendedProperties.Add("Generator_UserColumnName", "Product Volume (Cubic Inches)")
            MyBase.Columns.Add(Me._columnProduct_Volume__Cubic_Inches_)
            Me._columnProduct_Volume__Cubic_Feet_ = New Global.System.Data.DataColumn("Product Volume (Cubic Feet)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Volume__Cubic_Feet_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Volume__Cubic_Feet_")
            Me._columnProduct_Volume__Cubic_Feet_.ExtendedProperties.Add("Generator_UserColumnName", "Product Volume (Cubic Feet)")
            MyBase.Columns.Add(Me._columnProduct_Volume__Cubic_Feet_)
            Me._columnProduct_Volume__Cubic_Yards_ = New Global.System.Data.DataColumn("Product Volume (Cubic Yards)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnProduct_Volume__Cubic_Yards_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnProduct_Volume__Cubic_Yards_")
            Me._columnProduct_Volume__Cubic_Yards_.ExtendedProperties.Add("Generator_UserColumnName", "Product Volume (Cubic Yards)")
            MyBase.Columns.Add(Me._columnProduct_Volume__Cubic_Yards_)
            Me._columnContainer_Gross_Volume__Cubic_Inches_ = New Global.System.Data.DataColumn("Container Gross Volume (Cubic Inches)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Gross_Volume__Cubic_Inches_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Gross_Volume__Cubic_Inches_")
            Me._columnContainer_Gross_Volume__Cubic_Inches_.ExtendedProperties.Add("Generator_UserColumnName", "Container Gross Volume (Cubic Inches)")
            MyBase.Columns.Add(Me._columnContainer_Gross_Volume__Cubic_Inches_)
            Me._columnContainer_Gross_Volume__Cubic_Feet_ = New Global.System.Data.DataColumn("Container Gross Volume (Cubic Feet)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Gross_Volume__Cubic_Feet_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Gross_Volume__Cubic_Feet_")
            Me._columnContainer_Gross_Volume__Cubic_Feet_.ExtendedProperties.Add("Generator_UserColumnName", "Container Gross Volume (Cubic Feet)")
            MyBase.Columns.Add(Me._columnContainer_Gross_Volume__Cubic_Feet_)
            Me._columnContainer_Gross_Volume__Cubic_Yards_ = New Global.System.Data.DataColumn("Container Gross Volume (Cubic Yards)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContainer_Gross_Volume__Cubic_Yards_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContainer_Gross_Volume__Cubic_Yards_")
            Me._columnContainer_Gross_Volume__Cubic_Yards_.ExtendedProperties.Add("Generator_UserColumnName", "Container Gross Volume (Cubic Yards)")
            MyBase.Columns.Add(Me._columnContainer_Gross_Volume__Cubic_Yards_)
            Me._columnAmount_payable__local_currency_ = New Global.System.Data.DataColumn("Amount payable (local currency)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAmount_payable__local_currency_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAmount_payable__local_currency_")
            Me._columnAmount_payable__local_currency_.ExtendedProperties.Add("Generator_UserColumnName", "Amount payable (local currency)")
            MyBase.Columns.Add(Me._columnAmount_payable__local_currency_)
            Me._columnAmount_payable__with_ISO_currency_code_ = New Global.System.Data.DataColumn("Amount payable (with ISO currency code)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAmount_payable__with_ISO_currency_code_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAmount_payable__with_ISO_currency_code_")
            Me._columnAmount_payable__with_ISO_currency_code_.ExtendedProperties.Add("Generator_UserColumnName", "Amount payable (with ISO currency code)")
            MyBase.Columns.Add(Me._columnAmount_payable__with_ISO_currency_code_)
            Me._columnAmount_payable_per_single_item__local_currency_ = New Global.System.Data.DataColumn("Amount payable per single item (local currency)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAmount_payable_per_single_item__local_currency_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAmount_payable_per_single_item__local_currency_")
            Me._columnAmount_payable_per_single_item__local_currency_.ExtendedProperties.Add("Generator_UserColumnName", "Amount payable per single item (local currency)")
            MyBase.Columns.Add(Me._columnAmount_payable_per_single_item__local_currency_)
            Me._columnAmount_payable_per_single_item__with_ISO_currency_code_ = New Global.System.Data.DataColumn("Amount payable per single item (with ISO currency code)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAmount_payable_per_single_item__with_ISO_currency_code_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAmount_payable_per_single_item__with_ISO_currency_code_")
            Me._columnAmount_payable_per_single_item__with_ISO_currency_code_.ExtendedProperties.Add("Generator_UserColumnName", "Amount payable per single item (with ISO currency code)")
            MyBase.Columns.Add(Me._columnAmount_payable_per_single_item__with_ISO_currency_code_)
            Me.columnCustomer_Purchase_Order_Number = New Global.System.Data.DataColumn("Customer Purchase Order Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomer_Purchase_Order_Number)
            Me.columnConsignment_Number = New Global.System.Data.DataColumn("Consignment Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignment_Number)
            Me.columnBill_of_Lading_number = New Global.System.Data.DataColumn("Bill of Lading number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBill_of_Lading_number)
            Me.columnRouting_code = New Global.System.Data.DataColumn("Routing code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouting_code)
            Me._columnShip_ToDeliver_To_Location_Code__Global_Location_Number_ = New Global.System.Data.DataColumn("Ship ToDeliver To Location Code (Global Location Number)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnShip_ToDeliver_To_Location_Code__Global_Location_Number_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnShip_ToDeliver_To_Location_Code__Global_Location_Number_")
            Me._columnShip_ToDeliver_To_Location_Code__Global_Location_Number_.ExtendedProperties.Add("Generator_UserColumnName", "Ship ToDeliver To Location Code (Global Location Number)")
            MyBase.Columns.Add(Me._columnShip_ToDeliver_To_Location_Code__Global_Location_Number_)
            Me._columnBill_ToInvoice_Location_Code__Global_Location_Number_ = New Global.System.Data.DataColumn("Bill ToInvoice Location Code (Global Location Number)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBill_ToInvoice_Location_Code__Global_Location_Number_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBill_ToInvoice_Location_Code__Global_Location_Number_")
            Me._columnBill_ToInvoice_Location_Code__Global_Location_Number_.ExtendedProperties.Add("Generator_UserColumnName", "Bill ToInvoice Location Code (Global Location Number)")
            MyBase.Columns.Add(Me._columnBill_ToInvoice_Location_Code__Global_Location_Number_)
            Me._columnPurchase_From_Location_Code__Global_Location_Number_ = New Global.System.Data.DataColumn("Purchase From Location Code (Global Location Number)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPurchase_From_Location_Code__Global_Location_Number_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPurchase_From_Location_Code__Global_Location_Number_")
            Me._columnPurchase_From_Location_Code__Global_Location_Number_.ExtendedProperties.Add("Generator_UserColumnName", "Purchase From Location Code (Global Location Number)")
            MyBase.Columns.Add(Me._columnPurchase_From_Location_Code__Global_Location_Number_)
            Me._columnShip_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_ = New Global.System.Data.DataColumn("Ship for Deliver for or Forward to Location Code (Global Location Number)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnShip_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnShip_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_")
            Me._columnShip_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_.ExtendedProperties.Add("Generator_UserColumnName", "Ship for Deliver for or Forward to Location Code (Global Location Number)")
            MyBase.Columns.Add(Me._columnShip_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_)
            Me._columnIdentification_of_a_physical_location__Global_Location_Number_ = New Global.System.Data.DataColumn("Identification of a physical location (Global Location Number)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIdentification_of_a_physical_location__Global_Location_Number_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIdentification_of_a_physical_location__Global_Location_Number_")
            Me._columnIdentification_of_a_physical_location__Global_Location_Number_.ExtendedProperties.Add("Generator_UserColumnName", "Identification of a physical location (Global Location Number)")
            MyBase.Columns.Add(Me._columnIdentification_of_a_physical_location__Global_Location_Number_)
            Me._columnShip_ToDeliver_To_Postal_Code__Single_Postal_Authority_ = New Global.System.Data.DataColumn("Ship ToDeliver To Postal Code (Single Postal Authority)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnShip_ToDeliver_To_Postal_Code__Single_Postal_Authority_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnShip_ToDeliver_To_Postal_Code__Single_Postal_Authority_")
            Me._columnShip_ToDeliver_To_Postal_Code__Single_Postal_Authority_.ExtendedProperties.Add("Generator_UserColumnName", "Ship ToDeliver To Postal Code (Single Postal Authority)")
            MyBase.Columns.Add(Me._columnShip_ToDeliver_To_Postal_Code__Single_Postal_Authority_)
            Me._columnShip_ToDeliver_To_Postal_Code__with_ISO_country_code_ = New Global.System.Data.DataColumn("Ship ToDeliver To Postal Code (with ISO country code)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnShip_ToDeliver_To_Postal_Code__with_ISO_country_code_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnShip_ToDeliver_To_Postal_Code__with_ISO_country_code_")
            Me._columnShip_ToDeliver_To_Postal_Code__with_ISO_country_code_.ExtendedProperties.Add("Generator_UserColumnName", "Ship ToDeliver To Postal Code (with ISO country code)")
            MyBase.Columns.Add(Me._columnShip_ToDeliver_To_Postal_Code__with_ISO_country_code_)
            Me._columnCountry_of_Origin__ISO_country_code_ = New Global.System.Data.DataColumn("Country of Origin (ISO country code)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCountry_of_Origin__ISO_country_code_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCountry_of_Origin__ISO_country_code_")
            Me._columnCountry_of_Origin__ISO_country_code_.ExtendedProperties.Add("Generator_UserColumnName", "Country of Origin (ISO country code)")
            MyBase.Columns.Add(Me._columnCountry_of_Origin__ISO_country_code_)
            Me.columnCountry_or_countries_of_initial_processing = New Global.System.Data.DataColumn("Country or countries of initial processing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry_or_countries_of_initial_processing)
            Me.columnCountry_of_processing = New Global.System.Data.DataColumn("Country of processing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry_of_processing)
            Me.columnCountry_of_disassembly = New Global.System.Data.DataColumn("Country of disassembly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry_of_disassembly)
            Me.columnCountry_of_full_process_chain = New Global.System.Data.DataColumn("Country of full process chain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry_of_full_process_chain)
            Me._columnNATO_Stock_Number__NSN_ = New Global.System.Data.DataColumn("NATO Stock Number (NSN)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnNATO_Stock_Number__NSN_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnNATO_Stock_Number__NSN_")
            Me._columnNATO_Stock_Number__NSN_.ExtendedProperties.Add("Generator_UserColumnName", "NATO Stock Number (NSN)")
            MyBase.Columns.Add(Me._columnNATO_Stock_Number__NSN_)
            Me.columnUNECE_Meat_Carcasses_and_cuts_classification = New Global.System.Data.DataColumn("UNECE Meat Carcasses and cuts classification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNECE_Meat_Carcasses_and_cuts_classification)
            Me.columnexpiration_date_and_time = New Global.System.Data.DataColumn("expiration date and time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexpiration_date_and_time)
            Me.columnActive_Potency = New Global.System.Data.DataColumn("Active Potency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive_Potency)
            Me.columnProcessor_approval_ = New Global.System.Data.DataColumn("Processor approval ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessor_approval_)
            Me._columnRoll_Products__WidthLengthCore_DiameterDirectionSplices = New Global.System.Data.DataColumn("Roll Products: WidthLengthCore DiameterDirectionSplices", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRoll_Products__WidthLengthCore_DiameterDirectionSplices.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRoll_Products__WidthLengthCore_DiameterDirectionSplices")
            Me._columnRoll_Products__WidthLengthCore_DiameterDirectionSplices.ExtendedProperties.Add("Generator_UserColumnName", "Roll Products: WidthLengthCore DiameterDirectionSplices")
            MyBase.Columns.Add(Me._columnRoll_Products__WidthLengthCore_DiameterDirectionSplices)
            Me.columnMobile_phone_identifier = New Global.System.Data.DataColumn("Mobile phone identifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile_phone_identifier)
            Me.columnGlobal_Returnable_Asset_Identifier = New Global.System.Data.DataColumn("Global Returnable Asset Identifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobal_Returnable_Asset_Identifier)
            Me.columnGlobal_Individual_Asset_Identifier = New Global.System.Data.DataColumn("Global Individual Asset Identifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobal_Individual_Asset_Identifier)
            Me.columnPrice_per_Unit_of_Measure = New Global.System.Data.DataColumn("Price per Unit of Measure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice_per_Unit_of_Measure)
            Me.columnidentification_of_the_components_of_an_item = New Global.System.Data.DataColumn("identification of the components of an item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidentification_of_the_components_of_an_item)
            Me.columnInternational_Bank_Account_Number = New Global.System.Data.DataColumn("International Bank Account Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternational_Bank_Account_Number)
            Me.columnDatetime_of_production = New Global.System.Data.DataColumn("Datetime of production", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatetime_of_production)
            Me.columnGlobal_Service_Relationship_Number = New Global.System.Data.DataColumn("Global Service Relationship Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlobal_Service_Relationship_Number)
            Me.columnPayment_slip_reference_number = New Global.System.Data.DataColumn("Payment slip reference number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment_slip_reference_number)
            Me.columnCoupon_Extended_Code_Number_System_and_Offer = New Global.System.Data.DataColumn("Coupon Extended Code Number System and Offer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon_Extended_Code_Number_System_and_Offer)
            Me.columnCoupon_Extended_Code_Number_System_Offer_End_of_Offer = New Global.System.Data.DataColumn("Coupon Extended Code Number System Offer End of Offer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon_Extended_Code_Number_System_Offer_End_of_Offer)
            Me.columnCoupon_Extended_Code_Number_System_preceded_by_0 = New Global.System.Data.DataColumn("Coupon Extended Code Number System preceded by 0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon_Extended_Code_Number_System_preceded_by_0)
            Me._columnCoupon_code_ID__North_America_ = New Global.System.Data.DataColumn("Coupon code ID (North America)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCoupon_code_ID__North_America_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCoupon_code_ID__North_America_")
            Me._columnCoupon_code_ID__North_America_.ExtendedProperties.Add("Generator_UserColumnName", "Coupon code ID (North America)")
            MyBase.Columns.Add(Me._columnCoupon_code_ID__North_America_)
            Me.columnExtended_Packaging_URL = New Global.System.Data.DataColumn("Extended Packaging URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtended_Packaging_URL)
            Me.columnMutually_Agreed_Between_Trading_Partners = New Global.System.Data.DataColumn("Mutually Agreed Between Trading Partners", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMutually_Agreed_Between_Trading_Partners)
            Me.columnInternal_Company_Codes1 = New Global.System.Data.DataColumn("Internal Company Codes1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternal_Company_Codes1)
            Me.columnInternal_Company_Codes2 = New Global.System.Data.DataColumn("Internal Company Codes2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternal_Company_Codes2)
            Me.columnInternal_Company_Codes3 = New Global.System.Data.DataColumn("Internal Company Codes3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternal_Company_Codes3)
            Me.columnInternal_Company_Codes4 = New Global.System.Data.DataColumn("Internal Company Codes4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternal_Company_Codes4)
            Me.columnInternal_Company_Codes5 = New Global.System.Data.DataColumn("Internal Company Codes5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternal_Company_Codes5)
            Me.columnInternal_Company_Codes6 = New Global.System.Data.DataColumn("Internal Company Codes6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternal_Company_Codes6)
            Me.columnInternal_Company_Codes7 = New Global.System.Data.DataColumn("Internal Company Codes7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternal_Company_Codes7)
            Me.columnInternal_Company_Codes8 = New Global.System.Data.DataColumn("Internal Company Codes8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternal_Company_Codes8)
            Me.columnInternal_Company_Codes9 = New Global.System.Data.DataColumn("Internal Company Codes9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternal_Company_Codes9)
            Me.columnint = New Global.System.Data.DataColumn("int", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnint}, true))
            Me.columnSSCC.MaxLength = 100
            Me.columnGS1.MaxLength = 100
            Me.columnBest_before.MaxLength = 100
            Me.columnCount.MaxLength = 100
            Me.columnCountry.MaxLength = 100
            Me.columnDate.MaxLength = 100
            Me.columnLot.MaxLength = 20
            Me.columnProductVariant.MaxLength = 6
            Me.columnBatch_Numbers.MaxLength = 20
            Me.columnProduction_Date_.MaxLength = 6
            Me.columnPackaging_Date_.MaxLength = 6
            Me.columnExpiration_Date_.MaxLength = 6
            Me.columnSerial_Number.MaxLength = 20
            Me._columnHIBCC_Quantity__Date__Batch_and_Link.MaxLength = 30
            Me.columnQuantity_Each.MaxLength = 20
            Me.columnAdditional_Product_Identification.MaxLength = 30
            Me.columnCustomer_Part_Number.MaxLength = 30
            Me.columnMade_to_Order_Variation_Number.MaxLength = 6
            Me.columnSecondary_Serial_Number.MaxLength = 30
            Me.columnReference_to_Source_Entity.MaxLength = 30
            Me.columnGlobal_Document_Type_Identifier.MaxLength = 17
            Me.columnGLN_Extension_Component.MaxLength = 20
            Me._columnGlobal_Coupon_Number__GCN_.MaxLength = 25
            Me._columnProduct_Net_Weight_kg_.MaxLength = 6
            Me._columnProduct_Length_1st_Dimension_m_.MaxLength = 6
            Me._columnProduct_Width_Diameter_2nd_Dimension_m_.MaxLength = 6
            Me._columnProduct_Depth_Thickness_Height_3rd_Dimension_m_.MaxLength = 6
            Me._columnProduct_Area__square_m_.MaxLength = 6
            Me._columnProduct_Net_Volume__lit_.MaxLength = 6
            Me._columnProduct_Net_Volume___cubic_m_.MaxLength = 6
            Me.columnProduct_Net_Weight_pounds.MaxLength = 6
            Me._columnProduct_Length1st_Dimension__inches_.MaxLength = 6
            Me._columnProduct_Length1st_Dimension__feet_.MaxLength = 6
            Me._columnProduct_Length1st_Dimension__yards_.MaxLength = 6
            Me._columnProduct_WidthDiameter2nd_Dimension_inches_.MaxLength = 6
            Me._columnProduct_WidthDiameter2nd_Dimension_feet_.MaxLength = 6
            Me._columnProduct_WidthDiameter2nd_Dimension_yards_.MaxLength = 6
            Me._columnProduct_DepthThicknessHeight3rd_Dimension_inches_.MaxLength = 6
            Me._columnProduct_DepthThicknessHeight3rd_Dimension_feet_.MaxLength = 6
            Me._columnProduct_DepthThickness3rd_Dimension_yards_.MaxLength = 6
            Me._columnContainer_Gross_Weight__kg_.MaxLength = 6
            Me._columnContainer_Length1st_Dimension__M_.MaxLength = 6
            Me._columnContainer_WidthDiameter2nd_Dimension__M_.MaxLength = 6
            Me._columnContainer_DepthThickness3rd_Dimension__M_.MaxLength = 6
            Me._columnContainer_Area__Square_M_.MaxLength = 6
            Me._columnContainer_Gross_Volume__Lit_.MaxLength = 6
            Me._columnContainer_Gross_Volume__Cubic_M_.MaxLength = 6
            Me._columnContainer_Gross_Weight__Pounds_.MaxLength = 6
            Me._columnContainer_Length1st_Dimension_inches_.MaxLength = 6
            Me._columnContainer_Length1st_Dimension_feet_.MaxLength = 6
            Me._columnContainer_Length1st_Dimension__yards_.MaxLength = 6
            Me._columnContainer_WidthDiameter2nd_Dimension_inches_.MaxLength = 6
            Me._columnContainer_WidthDiameter2nd_Dimension_feet_.MaxLength = 6
            Me._columnContainer_WidthDiameter2nd_Dimension_yards_.MaxLength = 6
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_inches_.MaxLength = 6
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_feet_.MaxLength = 6
            Me._columnContainer_DepthThicknessHeight3rd_Dimension_yards_.MaxLength = 6
            Me._columnProduct_Area__Square_Inches_.MaxLength = 6
            Me._columnProduct_Area__Square_Feet_.MaxLength = 6
            Me._columnProduct_Area__Square_Yards_.MaxLength = 6
            Me._columnContainer_Area__Square_Inches_.MaxLength = 6
            Me._columnContainer_Area__Square_Feet_.MaxLength = 6
            Me._columnContainer_Area__Square_Yards_.MaxLength = 6
            Me._columnNet_Weight__Troy_Ounces_.MaxLength = 6
            Me._columnNet_WeightVolume__Ounces_.MaxLength = 6
            Me._columnProduct_Volume__Quarts_.MaxLength = 6
            Me._columnProduct_Volume__Gallons_.MaxLength = 6
            Me._columnContainer_Gross_Volume__Quarts_.MaxLength = 6
            Me._columnContainer_Gross_Volume__U_S__Gallons_.MaxLength = 6
            Me._columnProduct_Volume__Cubic_Inches_.MaxLength = 6
            Me._columnProduct_Volume__Cubic_Feet_.MaxLength = 6
            Me._columnProduct_Volume__Cubic_Yards_.MaxLength = 6
            Me._columnContainer_Gross_Volume__Cubic_Inches_.MaxLength = 6
            Me._columnContainer_Gross_Volume__Cubic_Feet_.MaxLength = 6
            Me._columnContainer_Gross_Volume__Cubic_Yards_.MaxLength = 6
            Me._columnAmount_payable__local_currency_.MaxLength = 15
            Me._columnAmount_payable__with_ISO_currency_code_.MaxLength = 18
            Me._columnAmount_payable_per_single_item__local_currency_.MaxLength = 15
            Me._columnAmount_payable_per_single_item__with_ISO_currency_code_.MaxLength = 18
            Me.columnCustomer_Purchase_Order_Number.MaxLength = 30
            Me.columnConsignment_Number.MaxLength = 30
            Me.columnBill_of_Lading_number.MaxLength = 17
            Me.columnRouting_code.MaxLength = 30
            Me._columnShip_ToDeliver_To_Location_Code__Global_Location_Number_.MaxLength = 13
            Me._columnBill_ToInvoice_Location_Code__Global_Location_Number_.MaxLength = 13
            Me._columnPurchase_From_Location_Code__Global_Location_Number_.MaxLength = 13
            Me._columnShip_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_.MaxLength = 13
            Me._columnIdentification_of_a_physical_location__Global_Location_Number_.MaxLength = 13
            Me._columnShip_ToDeliver_To_Postal_Code__Single_Postal_Authority_.MaxLength = 20
            Me._columnShip_ToDeliver_To_Postal_Code__with_ISO_country_code_.MaxLength = 15
            Me._columnCountry_of_Origin__ISO_country_code_.MaxLength = 3
            Me.columnCountry_or_countries_of_initial_processing.MaxLength = 15
            Me.columnCountry_of_processing.MaxLength = 3
            Me.columnCountry_of_disassembly.MaxLength = 3
            Me.columnCountry_of_full_process_chain.MaxLength = 3
            Me._columnNATO_Stock_Number__NSN_.MaxLength = 13
            Me.columnUNECE_Meat_Carcasses_and_cuts_classification.MaxLength = 30
            Me.columnexpiration_date_and_time.MaxLength = 10
            Me.columnActive_Potency.MaxLength = 4
            Me.columnProcessor_approval_.MaxLength = 30
            Me._columnRoll_Products__WidthLengthCore_DiameterDirectionSplices.MaxLength = 14
            Me.columnMobile_phone_identifier.MaxLength = 20
            Me.columnGlobal_Returnable_Asset_Identifier.MaxLength = 30
            Me.columnGlobal_Individual_Asset_Identifier.MaxLength = 30
            Me.columnPrice_per_Unit_of_Measure.MaxLength = 6
            Me.columnidentification_of_the_components_of_an_item.MaxLength = 18
            Me.columnInternational_Bank_Account_Number.MaxLength = 30
            Me.columnDatetime_of_production.MaxLength = 12
            Me.columnGlobal_Service_Relationship_Number.MaxLength = 18
            Me.columnPayment_slip_reference_number.MaxLength = 25
            Me.columnCoupon_Extended_Code_Number_System_and_Offer.MaxLength = 6
            Me.columnCoupon_Extended_Code_Number_System_Offer_End_of_Offer.MaxLength = 10
            Me.columnCoupon_Extended_Code_Number_System_preceded_by_0.MaxLength = 2
            Me._columnCoupon_code_ID__North_America_.MaxLength = 30
            Me.columnExtended_Packaging_URL.MaxLength = 70
            Me.columnMutually_Agreed_Between_Trading_Partners.MaxLength = 30
            Me.columnInternal_Company_Codes1.MaxLength = 30
            Me.columnInternal_Company_Codes2.MaxLength = 30
            Me.columnInternal_Company_Codes3.MaxLength = 30
            Me.columnInternal_Company_Codes4.MaxLength = 30
            Me.columnInternal_Company_Codes5.MaxLength = 30
            Me.columnInternal_Company_Codes6.MaxLength = 30
            Me.columnInternal_Company_Codes7.MaxLength = 30
            Me.columnInternal_Company_Codes8.MaxLength = 30
            Me.columnInternal_Company_Codes9.MaxLength = 30
            Me.columnint.AutoIncrement = true
            Me.columnint.AutoIncrementSeed = -1
            Me.columnint.AutoIncrementStep = -1
            Me.columnint.AllowDBNull = false
            Me.columnint.ReadOnly = true
            Me.columnint.Unique = true
        End Sub
        
    End Class
    
End Class
