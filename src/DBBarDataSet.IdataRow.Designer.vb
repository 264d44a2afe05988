Option Strict Off
Option Explicit On

Partial Public Class DBBarDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class regdateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetregdateNull()
            Me(Me.tableregdate.regdateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class idataRow
        Inherits Global.System.Data.DataRow
        
        Private tableidata As idataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableidata = CType(Me.Table,idataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SSCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.SSCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSCC' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.SSCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.GS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GS1' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.GS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Best_before() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Best_beforeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Best before' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Best_beforeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Count() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.CountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Count' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lot() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.LotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lot' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.LotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProductVariant() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.ProductVariantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductVariant' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.ProductVariantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Batch_Numbers() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Batch_NumbersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Batch Numbers' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Batch_NumbersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Production_Date_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Production_Date_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Production Date ' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Production_Date_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Packaging_Date_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Packaging_Date_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Packaging Date ' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Packaging_Date_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expiration_Date_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Expiration_Date_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expiration Date ' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Expiration_Date_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Serial_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Serial_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serial Number' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Serial_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _HIBCC_Quantity__Date__Batch_and_Link() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._HIBCC_Quantity__Date__Batch_and_LinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIBCC Quantity, Date, Batch and Link' in table 'idata' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._HIBCC_Quantity__Date__Batch_and_LinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity_Each() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Quantity_EachColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity Each' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Quantity_EachColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Additional_Product_Identification() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Additional_Product_IdentificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Additional Product Identification' in table 'idata' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Additional_Product_IdentificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Customer_Part_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Customer_Part_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Customer Part Number' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Customer_Part_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Made_to_Order_Variation_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Made_to_Order_Variation_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Made to Order Variation Number' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Made_to_Order_Variation_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Secondary_Serial_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Secondary_Serial_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Secondary Serial Number' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Secondary_Serial_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reference_to_Source_Entity() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Reference_to_Source_EntityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference to Source Entity' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Reference_to_Source_EntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Global_Document_Type_Identifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Global_Document_Type_IdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Global Document Type Identifier' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Global_Document_Type_IdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GLN_Extension_Component() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.GLN_Extension_ComponentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLN Extension Component' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.GLN_Extension_ComponentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Global_Coupon_Number__GCN_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Global_Coupon_Number__GCN_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Global Coupon Number (GCN)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Global_Coupon_Number__GCN_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Net_Weight_kg_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Net_Weight_kg_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Net Weight(kg)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Net_Weight_kg_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Length_1st_Dimension_m_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Length_1st_Dimension_m_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Length/1st Dimension(m)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Length_1st_Dimension_m_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Width_Diameter_2nd_Dimension_m_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Width_Diameter_2nd_Dimension_m_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Width/Diameter/2nd Dimension(m)' in table 'idata' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Width_Diameter_2nd_Dimension_m_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Depth_Thickness_Height_3rd_Dimension_m_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Depth_Thickness_Height_3rd_Dimension_m_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Depth/Thickness/Height/3rd Dimension(m)' in table 'id"& _ 
                            "ata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Depth_Thickness_Height_3rd_Dimension_m_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Area__square_m_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Area__square_m_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Area (square m)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Area__square_m_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Net_Volume__lit_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Net_Volume__lit_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Net Volume (lit)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Net_Volume__lit_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Net_Volume___cubic_m_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Net_Volume___cubic_m_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Net Volume  (cubic m)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Net_Volume___cubic_m_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Product_Net_Weight_pounds() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Product_Net_Weight_poundsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Net Weight pounds' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Product_Net_Weight_poundsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Length1st_Dimension__inches_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Length1st_Dimension__inches_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Length1st Dimension (inches)' in table 'idata' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Length1st_Dimension__inches_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Length1st_Dimension__feet_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Length1st_Dimension__feet_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Length1st Dimension (feet)' in table 'idata' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Length1st_Dimension__feet_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Length1st_Dimension__yards_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Length1st_Dimension__yards_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Length1st Dimension (yards)' in table 'idata' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Length1st_Dimension__yards_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_WidthDiameter2nd_Dimension_inches_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_WidthDiameter2nd_Dimension_inches_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product WidthDiameter2nd Dimension(inches)' in table 'idata' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_WidthDiameter2nd_Dimension_inches_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_WidthDiameter2nd_Dimension_feet_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_WidthDiameter2nd_Dimension_feet_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product WidthDiameter2nd Dimension(feet)' in table 'idata' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_WidthDiameter2nd_Dimension_feet_Column) = value
            End Set
        End Property
        
    End Class
    
End Class
