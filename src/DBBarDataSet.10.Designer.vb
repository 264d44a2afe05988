Option Strict Off
Option Explicit On

Partial Public Class DBBarDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class idataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Volume__Cubic_Yards_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Volume__Cubic_Yards_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Volume (Cubic Yards)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Volume__Cubic_Yards_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Gross_Volume__Cubic_Inches_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Gross_Volume__Cubic_Inches_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Gross Volume (Cubic Inches)' in table 'idata' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Gross_Volume__Cubic_Inches_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Gross_Volume__Cubic_Feet_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Gross_Volume__Cubic_Feet_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Gross Volume (Cubic Feet)' in table 'idata' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Gross_Volume__Cubic_Feet_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Gross_Volume__Cubic_Yards_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Gross_Volume__Cubic_Yards_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Gross Volume (Cubic Yards)' in table 'idata' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Gross_Volume__Cubic_Yards_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Amount_payable__local_currency_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Amount_payable__local_currency_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount payable (local currency)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Amount_payable__local_currency_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Amount_payable__with_ISO_currency_code_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Amount_payable__with_ISO_currency_code_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount payable (with ISO currency code)' in table 'idata' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Amount_payable__with_ISO_currency_code_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Amount_payable_per_single_item__local_currency_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Amount_payable_per_single_item__local_currency_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount payable per single item (local currency)' in table 'ida"& _ 
                            "ta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Amount_payable_per_single_item__local_currency_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Amount_payable_per_single_item__with_ISO_currency_code_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Amount_payable_per_single_item__with_ISO_currency_code_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount payable per single item (with ISO currency code)' in tabl"& _ 
                            "e 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Amount_payable_per_single_item__with_ISO_currency_code_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Customer_Purchase_Order_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Customer_Purchase_Order_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Customer Purchase Order Number' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Customer_Purchase_Order_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Consignment_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Consignment_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consignment Number' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Consignment_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bill_of_Lading_number() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Bill_of_Lading_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bill of Lading number' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Bill_of_Lading_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Routing_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Routing_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Routing code' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Routing_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Ship_ToDeliver_To_Location_Code__Global_Location_Number_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Ship_ToDeliver_To_Location_Code__Global_Location_Number_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ship ToDeliver To Location Code (Global Location Number)' in tab"& _ 
                            "le 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Ship_ToDeliver_To_Location_Code__Global_Location_Number_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Bill_ToInvoice_Location_Code__Global_Location_Number_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Bill_ToInvoice_Location_Code__Global_Location_Number_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bill ToInvoice Location Code (Global Location Number)' in table "& _ 
                            "'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Bill_ToInvoice_Location_Code__Global_Location_Number_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Purchase_From_Location_Code__Global_Location_Number_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Purchase_From_Location_Code__Global_Location_Number_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Purchase From Location Code (Global Location Number)' in table '"& _ 
                            "idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Purchase_From_Location_Code__Global_Location_Number_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Ship_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Ship_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ship for Deliver for or Forward to Location Code (Global Locatio"& _ 
                            "n Number)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Ship_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Identification_of_a_physical_location__Global_Location_Number_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Identification_of_a_physical_location__Global_Location_Number_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Identification of a physical location (Global Location Number)'"& _ 
                            " in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Identification_of_a_physical_location__Global_Location_Number_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Ship_ToDeliver_To_Postal_Code__Single_Postal_Authority_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Ship_ToDeliver_To_Postal_Code__Single_Postal_Authority_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ship ToDeliver To Postal Code (Single Postal Authority)' in tabl"& _ 
                            "e 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Ship_ToDeliver_To_Postal_Code__Single_Postal_Authority_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Ship_ToDeliver_To_Postal_Code__with_ISO_country_code_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Ship_ToDeliver_To_Postal_Code__with_ISO_country_code_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ship ToDeliver To Postal Code (with ISO country code)' in table '"& _ 
                            "idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Ship_ToDeliver_To_Postal_Code__with_ISO_country_code_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Country_of_Origin__ISO_country_code_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Country_of_Origin__ISO_country_code_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country of Origin (ISO country code)' in table 'idata' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Country_of_Origin__ISO_country_code_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Country_or_countries_of_initial_processing() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Country_or_countries_of_initial_processingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country or countries of initial processing' in table 'idata' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Country_or_countries_of_initial_processingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Country_of_processing() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Country_of_processingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country of processing' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Country_of_processingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Country_of_disassembly() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Country_of_disassemblyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country of disassembly' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Country_of_disassemblyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Country_of_full_process_chain() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Country_of_full_process_chainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country of full process chain' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Country_of_full_process_chainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _NATO_Stock_Number__NSN_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._NATO_Stock_Number__NSN_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NATO Stock Number (NSN)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._NATO_Stock_Number__NSN_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNECE_Meat_Carcasses_and_cuts_classification() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.UNECE_Meat_Carcasses_and_cuts_classificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNECE Meat Carcasses and cuts classification' in table 'idata' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.UNECE_Meat_Carcasses_and_cuts_classificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property expiration_date_and_time() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.expiration_date_and_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expiration date and time' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.expiration_date_and_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Active_Potency() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Active_PotencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active Potency' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Active_PotencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Processor_approval_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Processor_approval_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Processor approval ' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Processor_approval_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Roll_Products__WidthLengthCore_DiameterDirectionSplices() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Roll_Products__WidthLengthCore_DiameterDirectionSplicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Roll Products: WidthLengthCore DiameterDirectionSplices' in tabl"& _ 
                            "e 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Roll_Products__WidthLengthCore_DiameterDirectionSplicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mobile_phone_identifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Mobile_phone_identifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mobile phone identifier' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Mobile_phone_identifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Global_Returnable_Asset_Identifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Global_Returnable_Asset_IdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Global Returnable Asset Identifier' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Global_Returnable_Asset_IdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Global_Individual_Asset_Identifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Global_Individual_Asset_IdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Global Individual Asset Identifier' in table 'idata' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Global_Individual_Asset_IdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Price_per_Unit_of_Measure() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Price_per_Unit_of_MeasureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price per Unit of Measure' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Price_per_Unit_of_MeasureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property identification_of_the_components_of_an_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.identification_of_the_components_of_an_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'identification of the components of an item' in table 'idata' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.identification_of_the_components_of_an_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property International_Bank_Account_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.International_Bank_Account_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'International Bank Account Number' in table 'idata' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.International_Bank_Account_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datetime_of_production() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Datetime_of_productionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datetime of production' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Datetime_of_productionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Global_Service_Relationship_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Global_Service_Relationship_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Global Service Relationship Number' in table 'idata' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Global_Service_Relationship_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Payment_slip_reference_number() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Payment_slip_reference_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payment slip reference number' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Payment_slip_reference_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coupon_Extended_Code_Number_System_and_Offer() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Coupon_Extended_Code_Number_System_and_OfferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coupon Extended Code Number System and Offer' in table 'ida"& _ 
                            "ta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Coupon_Extended_Code_Number_System_and_OfferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coupon_Extended_Code_Number_System_Offer_End_of_Offer() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Coupon_Extended_Code_Number_System_Offer_End_of_OfferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coupon Extended Code Number System Offer End of Offer' in t"& _ 
                            "able 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Coupon_Extended_Code_Number_System_Offer_End_of_OfferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coupon_Extended_Code_Number_System_preceded_by_0() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Coupon_Extended_Code_Number_System_preceded_by_0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coupon Extended Code Number System preceded by 0' in table "& _ 
                            "'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Coupon_Extended_Code_Number_System_preceded_by_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Coupon_code_ID__North_America_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Coupon_code_ID__North_America_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coupon code ID (North America)' in table 'idata' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Coupon_code_ID__North_America_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Extended_Packaging_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Extended_Packaging_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extended Packaging URL' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Extended_Packaging_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mutually_Agreed_Between_Trading_Partners() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Mutually_Agreed_Between_Trading_PartnersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mutually Agreed Between Trading Partners' in table 'idata' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Mutually_Agreed_Between_Trading_PartnersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Internal_Company_Codes1() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Internal_Company_Codes1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Internal Company Codes1' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Internal_Company_Codes1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Internal_Company_Codes2() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Internal_Company_Codes2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Internal Company Codes2' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Internal_Company_Codes2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Internal_Company_Codes3() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Internal_Company_Codes3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Internal Company Codes3' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Internal_Company_Codes3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Internal_Company_Codes4() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Internal_Company_Codes4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Internal Company Codes4' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Internal_Company_Codes4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Internal_Company_Codes5() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Internal_Company_Codes5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Internal Company Codes5' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Internal_Company_Codes5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Internal_Company_Codes6() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Internal_Company_Codes6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Internal Company Codes6' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Internal_Company_Codes6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Internal_Company_Codes7() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Internal_Company_Codes7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Internal Company Codes7' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Internal_Company_Codes7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Internal_Company_Codes8() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Internal_Company_Codes8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Internal Company Codes8' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Internal_Company_Codes8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Internal_Company_Codes9() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata.Internal_Company_Codes9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Internal Company Codes9' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata.Internal_Company_Codes9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property int() As Integer
            Get
                Return CType(Me(Me.tableidata.intColumn),Integer)
            End Get
            Set
                Me(Me.tableidata.intColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSSCCNull() As Boolean
            Return Me.IsNull(Me.tableidata.SSCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSSCCNull()
            Me(Me.tableidata.SSCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGS1Null() As Boolean
            Return Me.IsNull(Me.tableidata.GS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGS1Null()
            Me(Me.tableidata.GS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBest_beforeNull() As Boolean
            Return Me.IsNull(Me.tableidata.Best_beforeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBest_beforeNull()
            Me(Me.tableidata.Best_beforeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCountNull() As Boolean
            Return Me.IsNull(Me.tableidata.CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCountNull()
            Me(Me.tableidata.CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableidata.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCountryNull()
            Me(Me.tableidata.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableidata.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_DateNull()
            Me(Me.tableidata.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLotNull() As Boolean
            Return Me.IsNull(Me.tableidata.LotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLotNull()
            Me(Me.tableidata.LotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProductVariantNull() As Boolean
            Return Me.IsNull(Me.tableidata.ProductVariantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProductVariantNull()
            Me(Me.tableidata.ProductVariantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBatch_NumbersNull() As Boolean
            Return Me.IsNull(Me.tableidata.Batch_NumbersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBatch_NumbersNull()
            Me(Me.tableidata.Batch_NumbersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProduction_Date_Null() As Boolean
            Return Me.IsNull(Me.tableidata.Production_Date_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProduction_Date_Null()
            Me(Me.tableidata.Production_Date_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPackaging_Date_Null() As Boolean
            Return Me.IsNull(Me.tableidata.Packaging_Date_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPackaging_Date_Null()
            Me(Me.tableidata.Packaging_Date_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExpiration_Date_Null() As Boolean
            Return Me.IsNull(Me.tableidata.Expiration_Date_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExpiration_Date_Null()
            Me(Me.tableidata.Expiration_Date_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSerial_NumberNull() As Boolean
            Return Me.IsNull(Me.tableidata.Serial_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSerial_NumberNull()
            Me(Me.tableidata.Serial_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_HIBCC_Quantity__Date__Batch_and_LinkNull() As Boolean
            Return Me.IsNull(Me.tableidata._HIBCC_Quantity__Date__Batch_and_LinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_HIBCC_Quantity__Date__Batch_and_LinkNull()
            Me(Me.tableidata._HIBCC_Quantity__Date__Batch_and_LinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQuantity_EachNull() As Boolean
            Return Me.IsNull(Me.tableidata.Quantity_EachColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQuantity_EachNull()
            Me(Me.tableidata.Quantity_EachColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdditional_Product_IdentificationNull() As Boolean
            Return Me.IsNull(Me.tableidata.Additional_Product_IdentificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdditional_Product_IdentificationNull()
            Me(Me.tableidata.Additional_Product_IdentificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCustomer_Part_NumberNull() As Boolean
            Return Me.IsNull(Me.tableidata.Customer_Part_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCustomer_Part_NumberNull()
            Me(Me.tableidata.Customer_Part_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMade_to_Order_Variation_NumberNull() As Boolean
            Return Me.IsNull(Me.tableidata.Made_to_Order_Variation_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMade_to_Order_Variation_NumberNull()
            Me(Me.tableidata.Made_to_Order_Variation_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSecondary_Serial_NumberNull() As Boolean
            Return Me.IsNull(Me.tableidata.Secondary_Serial_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSecondary_Serial_NumberNull()
            Me(Me.tableidata.Secondary_Serial_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReference_to_Source_EntityNull() As Boolean
            Return Me.IsNull(Me.tableidata.Reference_to_Source_EntityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReference_to_Source_EntityNull()
            Me(Me.tableidata.Reference_to_Source_EntityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGlobal_Document_Type_IdentifierNull() As Boolean
            Return Me.IsNull(Me.tableidata.Global_Document_Type_IdentifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGlobal_Document_Type_IdentifierNull()
            Me(Me.tableidata.Global_Document_Type_IdentifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGLN_Extension_ComponentNull() As Boolean
            Return Me.IsNull(Me.tableidata.GLN_Extension_ComponentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGLN_Extension_ComponentNull()
            Me(Me.tableidata.GLN_Extension_ComponentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Global_Coupon_Number__GCN_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Global_Coupon_Number__GCN_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Global_Coupon_Number__GCN_Null()
            Me(Me.tableidata._Global_Coupon_Number__GCN_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Net_Weight_kg_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Net_Weight_kg_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Net_Weight_kg_Null()
            Me(Me.tableidata._Product_Net_Weight_kg_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Length_1st_Dimension_m_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Length_1st_Dimension_m_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Length_1st_Dimension_m_Null()
            Me(Me.tableidata._Product_Length_1st_Dimension_m_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Width_Diameter_2nd_Dimension_m_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Width_Diameter_2nd_Dimension_m_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Width_Diameter_2nd_Dimension_m_Null()
            Me(Me.tableidata._Product_Width_Diameter_2nd_Dimension_m_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Depth_Thickness_Height_3rd_Dimension_m_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Depth_Thickness_Height_3rd_Dimension_m_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Depth_Thickness_Height_3rd_Dimension_m_Null()
            Me(Me.tableidata._Product_Depth_Thickness_Height_3rd_Dimension_m_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Area__square_m_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Area__square_m_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Area__square_m_Null()
            Me(Me.tableidata._Product_Area__square_m_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Net_Volume__lit_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Net_Volume__lit_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Net_Volume__lit_Null()
            Me(Me.tableidata._Product_Net_Volume__lit_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Net_Volume___cubic_m_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Net_Volume___cubic_m_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Net_Volume___cubic_m_Null()
            Me(Me.tableidata._Product_Net_Volume___cubic_m_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProduct_Net_Weight_poundsNull() As Boolean
            Return Me.IsNull(Me.tableidata.Product_Net_Weight_poundsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProduct_Net_Weight_poundsNull()
            Me(Me.tableidata.Product_Net_Weight_poundsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Length1st_Dimension__inches_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Length1st_Dimension__inches_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Length1st_Dimension__inches_Null()
            Me(Me.tableidata._Product_Length1st_Dimension__inches_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Length1st_Dimension__feet_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Length1st_Dimension__feet_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Length1st_Dimension__feet_Null()
            Me(Me.tableidata._Product_Length1st_Dimension__feet_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Length1st_Dimension__yards_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Length1st_Dimension__yards_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Length1st_Dimension__yards_Null()
            Me(Me.tableidata._Product_Length1st_Dimension__yards_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_WidthDiameter2nd_Dimension_inches_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_WidthDiameter2nd_Dimension_inches_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_WidthDiameter2nd_Dimension_inches_Null()
            Me(Me.tableidata._Product_WidthDiameter2nd_Dimension_inches_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_WidthDiameter2nd_Dimension_feet_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_WidthDiameter2nd_Dimension_feet_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_WidthDiameter2nd_Dimension_feet_Null()
            Me(Me.tableidata._Product_WidthDiameter2nd_Dimension_feet_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_WidthDiameter2nd_Dimension_yards_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_WidthDiameter2nd_Dimension_yards_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_WidthDiameter2nd_Dimension_yards_Null()
            Me(Me.tableidata._Product_WidthDiameter2nd_Dimension_yards_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_DepthThicknessHeight3rd_Dimension_inches_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_DepthThicknessHeight3rd_Dimension_inches_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_DepthThicknessHeight3rd_Dimension_inches_Null()
            Me(Me.tableidata._Product_DepthThicknessHeight3rd_Dimension_inches_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_DepthThicknessHeight3rd_Dimension_feet_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_DepthThicknessHeight3rd_Dimension_feet_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_DepthThicknessHeight3rd_Dimension_feet_Null()
            Me(Me.tableidata._Product_DepthThicknessHeight3rd_Dimension_feet_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_DepthThickness3rd_Dimension_yards_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_DepthThickness3rd_Dimension_yards_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_DepthThickness3rd_Dimension_yards_Null()
            Me(Me.tableidata._Product_DepthThickness3rd_Dimension_yards_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Gross_Weight__kg_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Gross_Weight__kg_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Gross_Weight__kg_Null()
            Me(Me.tableidata._Container_Gross_Weight__kg_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Length1st_Dimension__M_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Length1st_Dimension__M_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Length1st_Dimension__M_Null()
            Me(Me.tableidata._Container_Length1st_Dimension__M_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_WidthDiameter2nd_Dimension__M_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_WidthDiameter2nd_Dimension__M_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_WidthDiameter2nd_Dimension__M_Null()
            Me(Me.tableidata._Container_WidthDiameter2nd_Dimension__M_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_DepthThickness3rd_Dimension__M_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_DepthThickness3rd_Dimension__M_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_DepthThickness3rd_Dimension__M_Null()
            Me(Me.tableidata._Container_DepthThickness3rd_Dimension__M_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Area__Square_M_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Area__Square_M_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Area__Square_M_Null()
            Me(Me.tableidata._Container_Area__Square_M_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Gross_Volume__Lit_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Gross_Volume__Lit_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Gross_Volume__Lit_Null()
            Me(Me.tableidata._Container_Gross_Volume__Lit_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Gross_Volume__Cubic_M_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Gross_Volume__Cubic_M_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Gross_Volume__Cubic_M_Null()
            Me(Me.tableidata._Container_Gross_Volume__Cubic_M_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Gross_Weight__Pounds_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Gross_Weight__Pounds_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Gross_Weight__Pounds_Null()
            Me(Me.tableidata._Container_Gross_Weight__Pounds_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Length1st_Dimension_inches_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Length1st_Dimension_inches_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Length1st_Dimension_inches_Null()
            Me(Me.tableidata._Container_Length1st_Dimension_inches_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Length1st_Dimension_feet_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Length1st_Dimension_feet_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Length1st_Dimension_feet_Null()
            Me(Me.tableidata._Container_Length1st_Dimension_feet_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Length1st_Dimension__yards_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Length1st_Dimension__yards_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Length1st_Dimension__yards_Null()
            Me(Me.tableidata._Container_Length1st_Dimension__yards_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_WidthDiameter2nd_Dimension_inches_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_WidthDiameter2nd_Dimension_inches_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_WidthDiameter2nd_Dimension_inches_Null()
            Me(Me.tableidata._Container_WidthDiameter2nd_Dimension_inches_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_WidthDiameter2nd_Dimension_feet_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_WidthDiameter2nd_Dimension_feet_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_WidthDiameter2nd_Dimension_feet_Null()
            Me(Me.tableidata._Container_WidthDiameter2nd_Dimension_feet_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_WidthDiameter2nd_Dimension_yards_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_WidthDiameter2nd_Dimension_yards_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_WidthDiameter2nd_Dimension_yards_Null()
            Me(Me.tableidata._Container_WidthDiameter2nd_Dimension_yards_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_DepthThicknessHeight3rd_Dimension_inches_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_DepthThicknessHeight3rd_Dimension_inches_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_DepthThicknessHeight3rd_Dimension_inches_Null()
            Me(Me.tableidata._Container_DepthThicknessHeight3rd_Dimension_inches_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_DepthThicknessHeight3rd_Dimension_feet_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_DepthThicknessHeight3rd_Dimension_feet_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_DepthThicknessHeight3rd_Dimension_feet_Null()
            Me(Me.tableidata._Container_DepthThicknessHeight3rd_Dimension_feet_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_DepthThicknessHeight3rd_Dimension_yards_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_DepthThicknessHeight3rd_Dimension_yards_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_DepthThicknessHeight3rd_Dimension_yards_Null()
            Me(Me.tableidata._Container_DepthThicknessHeight3rd_Dimension_yards_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Area__Square_Inches_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Area__Square_Inches_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Area__Square_Inches_Null()
            Me(Me.tableidata._Product_Area__Square_Inches_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Area__Square_Feet_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Area__Square_Feet_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Area__Square_Feet_Null()
            Me(Me.tableidata._Product_Area__Square_Feet_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Area__Square_Yards_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Area__Square_Yards_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Area__Square_Yards_Null()
            Me(Me.tableidata._Product_Area__Square_Yards_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Area__Square_Inches_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Area__Square_Inches_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Area__Square_Inches_Null()
            Me(Me.tableidata._Container_Area__Square_Inches_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Area__Square_Feet_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Area__Square_Feet_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Area__Square_Feet_Null()
            Me(Me.tableidata._Container_Area__Square_Feet_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Area__Square_Yards_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Area__Square_Yards_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Area__Square_Yards_Null()
            Me(Me.tableidata._Container_Area__Square_Yards_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Net_Weight__Troy_Ounces_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Net_Weight__Troy_Ounces_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Net_Weight__Troy_Ounces_Null()
            Me(Me.tableidata._Net_Weight__Troy_Ounces_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Net_WeightVolume__Ounces_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Net_WeightVolume__Ounces_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Net_WeightVolume__Ounces_Null()
            Me(Me.tableidata._Net_WeightVolume__Ounces_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Volume__Quarts_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Volume__Quarts_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Volume__Quarts_Null()
            Me(Me.tableidata._Product_Volume__Quarts_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Volume__Gallons_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Volume__Gallons_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Volume__Gallons_Null()
            Me(Me.tableidata._Product_Volume__Gallons_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Gross_Volume__Quarts_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Gross_Volume__Quarts_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Gross_Volume__Quarts_Null()
            Me(Me.tableidata._Container_Gross_Volume__Quarts_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Gross_Volume__U_S__Gallons_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Gross_Volume__U_S__Gallons_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Gross_Volume__U_S__Gallons_Null()
            Me(Me.tableidata._Container_Gross_Volume__U_S__Gallons_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Volume__Cubic_Inches_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Volume__Cubic_Inches_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Volume__Cubic_Inches_Null()
            Me(Me.tableidata._Product_Volume__Cubic_Inches_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Volume__Cubic_Feet_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Volume__Cubic_Feet_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Volume__Cubic_Feet_Null()
            Me(Me.tableidata._Product_Volume__Cubic_Feet_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Product_Volume__Cubic_Yards_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Product_Volume__Cubic_Yards_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Product_Volume__Cubic_Yards_Null()
            Me(Me.tableidata._Product_Volume__Cubic_Yards_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Gross_Volume__Cubic_Inches_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Gross_Volume__Cubic_Inches_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Gross_Volume__Cubic_Inches_Null()
            Me(Me.tableidata._Container_Gross_Volume__Cubic_Inches_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Gross_Volume__Cubic_Feet_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Gross_Volume__Cubic_Feet_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Gross_Volume__Cubic_Feet_Null()
            Me(Me.tableidata._Container_Gross_Volume__Cubic_Feet_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Container_Gross_Volume__Cubic_Yards_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Container_Gross_Volume__Cubic_Yards_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Container_Gross_Volume__Cubic_Yards_Null()
            Me(Me.tableidata._Container_Gross_Volume__Cubic_Yards_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Amount_payable__local_currency_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Amount_payable__local_currency_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Amount_payable__local_currency_Null()
            Me(Me.tableidata._Amount_payable__local_currency_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Amount_payable__with_ISO_currency_code_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Amount_payable__with_ISO_currency_code_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Amount_payable__with_ISO_currency_code_Null()
            Me(Me.tableidata._Amount_payable__with_ISO_currency_code_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Amount_payable_per_single_item__local_currency_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Amount_payable_per_single_item__local_currency_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Amount_payable_per_single_item__local_currency_Null()
            Me(Me.tableidata._Amount_payable_per_single_item__local_currency_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Amount_payable_per_single_item__with_ISO_currency_code_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Amount_payable_per_single_item__with_ISO_currency_code_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Amount_payable_per_single_item__with_ISO_currency_code_Null()
            Me(Me.tableidata._Amount_payable_per_single_item__with_ISO_currency_code_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCustomer_Purchase_Order_NumberNull() As Boolean
            Return Me.IsNull(Me.tableidata.Customer_Purchase_Order_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCustomer_Purchase_Order_NumberNull()
            Me(Me.tableidata.Customer_Purchase_Order_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConsignment_NumberNull() As Boolean
            Return Me.IsNull(Me.tableidata.Consignment_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConsignment_NumberNull()
            Me(Me.tableidata.Consignment_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBill_of_Lading_numberNull() As Boolean
            Return Me.IsNull(Me.tableidata.Bill_of_Lading_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBill_of_Lading_numberNull()
            Me(Me.tableidata.Bill_of_Lading_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRouting_codeNull() As Boolean
            Return Me.IsNull(Me.tableidata.Routing_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRouting_codeNull()
            Me(Me.tableidata.Routing_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Ship_ToDeliver_To_Location_Code__Global_Location_Number_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Ship_ToDeliver_To_Location_Code__Global_Location_Number_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Ship_ToDeliver_To_Location_Code__Global_Location_Number_Null()
            Me(Me.tableidata._Ship_ToDeliver_To_Location_Code__Global_Location_Number_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Bill_ToInvoice_Location_Code__Global_Location_Number_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Bill_ToInvoice_Location_Code__Global_Location_Number_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Bill_ToInvoice_Location_Code__Global_Location_Number_Null()
            Me(Me.tableidata._Bill_ToInvoice_Location_Code__Global_Location_Number_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Purchase_From_Location_Code__Global_Location_Number_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Purchase_From_Location_Code__Global_Location_Number_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Purchase_From_Location_Code__Global_Location_Number_Null()
            Me(Me.tableidata._Purchase_From_Location_Code__Global_Location_Number_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Ship_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Ship_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Ship_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_Null()
            Me(Me.tableidata._Ship_for_Deliver_for_or_Forward_to_Location_Code__Global_Location_Number_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Identification_of_a_physical_location__Global_Location_Number_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Identification_of_a_physical_location__Global_Location_Number_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Identification_of_a_physical_location__Global_Location_Number_Null()
            Me(Me.tableidata._Identification_of_a_physical_location__Global_Location_Number_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Ship_ToDeliver_To_Postal_Code__Single_Postal_Authority_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Ship_ToDeliver_To_Postal_Code__Single_Postal_Authority_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Ship_ToDeliver_To_Postal_Code__Single_Postal_Authority_Null()
            Me(Me.tableidata._Ship_ToDeliver_To_Postal_Code__Single_Postal_Authority_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Ship_ToDeliver_To_Postal_Code__with_ISO_country_code_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Ship_ToDeliver_To_Postal_Code__with_ISO_country_code_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Ship_ToDeliver_To_Postal_Code__with_ISO_country_code_Null()
            Me(Me.tableidata._Ship_ToDeliver_To_Postal_Code__with_ISO_country_code_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Country_of_Origin__ISO_country_code_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Country_of_Origin__ISO_country_code_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Country_of_Origin__ISO_country_code_Null()
            Me(Me.tableidata._Country_of_Origin__ISO_country_code_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCountry_or_countries_of_initial_processingNull() As Boolean
            Return Me.IsNull(Me.tableidata.Country_or_countries_of_initial_processingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCountry_or_countries_of_initial_processingNull()
            Me(Me.tableidata.Country_or_countries_of_initial_processingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCountry_of_processingNull() As Boolean
            Return Me.IsNull(Me.tableidata.Country_of_processingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCountry_of_processingNull()
            Me(Me.tableidata.Country_of_processingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCountry_of_disassemblyNull() As Boolean
            Return Me.IsNull(Me.tableidata.Country_of_disassemblyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCountry_of_disassemblyNull()
            Me(Me.tableidata.Country_of_disassemblyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCountry_of_full_process_chainNull() As Boolean
            Return Me.IsNull(Me.tableidata.Country_of_full_process_chainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCountry_of_full_process_chainNull()
            Me(Me.tableidata.Country_of_full_process_chainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_NATO_Stock_Number__NSN_Null() As Boolean
            Return Me.IsNull(Me.tableidata._NATO_Stock_Number__NSN_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_NATO_Stock_Number__NSN_Null()
            Me(Me.tableidata._NATO_Stock_Number__NSN_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUNECE_Meat_Carcasses_and_cuts_classificationNull() As Boolean
            Return Me.IsNull(Me.tableidata.UNECE_Meat_Carcasses_and_cuts_classificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUNECE_Meat_Carcasses_and_cuts_classificationNull()
            Me(Me.tableidata.UNECE_Meat_Carcasses_and_cuts_classificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isexpiration_date_and_timeNull() As Boolean
            Return Me.IsNull(Me.tableidata.expiration_date_and_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setexpiration_date_and_timeNull()
            Me(Me.tableidata.expiration_date_and_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActive_PotencyNull() As Boolean
            Return Me.IsNull(Me.tableidata.Active_PotencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActive_PotencyNull()
            Me(Me.tableidata.Active_PotencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProcessor_approval_Null() As Boolean
            Return Me.IsNull(Me.tableidata.Processor_approval_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProcessor_approval_Null()
            Me(Me.tableidata.Processor_approval_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Roll_Products__WidthLengthCore_DiameterDirectionSplicesNull() As Boolean
            Return Me.IsNull(Me.tableidata._Roll_Products__WidthLengthCore_DiameterDirectionSplicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Roll_Products__WidthLengthCore_DiameterDirectionSplicesNull()
            Me(Me.tableidata._Roll_Products__WidthLengthCore_DiameterDirectionSplicesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMobile_phone_identifierNull() As Boolean
            Return Me.IsNull(Me.tableidata.Mobile_phone_identifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMobile_phone_identifierNull()
            Me(Me.tableidata.Mobile_phone_identifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGlobal_Returnable_Asset_IdentifierNull() As Boolean
            Return Me.IsNull(Me.tableidata.Global_Returnable_Asset_IdentifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGlobal_Returnable_Asset_IdentifierNull()
            Me(Me.tableidata.Global_Returnable_Asset_IdentifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGlobal_Individual_Asset_IdentifierNull() As Boolean
            Return Me.IsNull(Me.tableidata.Global_Individual_Asset_IdentifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGlobal_Individual_Asset_IdentifierNull()
            Me(Me.tableidata.Global_Individual_Asset_IdentifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrice_per_Unit_of_MeasureNull() As Boolean
            Return Me.IsNull(Me.tableidata.Price_per_Unit_of_MeasureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrice_per_Unit_of_MeasureNull()
            Me(Me.tableidata.Price_per_Unit_of_MeasureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isidentification_of_the_components_of_an_itemNull() As Boolean
            Return Me.IsNull(Me.tableidata.identification_of_the_components_of_an_itemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setidentification_of_the_components_of_an_itemNull()
            Me(Me.tableidata.identification_of_the_components_of_an_itemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInternational_Bank_Account_NumberNull() As Boolean
            Return Me.IsNull(Me.tableidata.International_Bank_Account_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInternational_Bank_Account_NumberNull()
            Me(Me.tableidata.International_Bank_Account_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatetime_of_productionNull() As Boolean
            Return Me.IsNull(Me.tableidata.Datetime_of_productionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatetime_of_productionNull()
            Me(Me.tableidata.Datetime_of_productionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGlobal_Service_Relationship_NumberNull() As Boolean
            Return Me.IsNull(Me.tableidata.Global_Service_Relationship_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGlobal_Service_Relationship_NumberNull()
            Me(Me.tableidata.Global_Service_Relationship_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPayment_slip_reference_numberNull() As Boolean
            Return Me.IsNull(Me.tableidata.Payment_slip_reference_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPayment_slip_reference_numberNull()
            Me(Me.tableidata.Payment_slip_reference_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoupon_Extended_Code_Number_System_and_OfferNull() As Boolean
            Return Me.IsNull(Me.tableidata.Coupon_Extended_Code_Number_System_and_OfferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoupon_Extended_Code_Number_System_and_OfferNull()
            Me(Me.tableidata.Coupon_Extended_Code_Number_System_and_OfferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoupon_Extended_Code_Number_System_Offer_End_of_OfferNull() As Boolean
            Return Me.IsNull(Me.tableidata.Coupon_Extended_Code_Number_System_Offer_End_of_OfferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoupon_Extended_Code_Number_System_Offer_End_of_OfferNull()
            Me(Me.tableidata.Coupon_Extended_Code_Number_System_Offer_End_of_OfferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoupon_Extended_Code_Number_System_preceded_by_0Null() As Boolean
            Return Me.IsNull(Me.tableidata.Coupon_Extended_Code_Number_System_preceded_by_0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoupon_Extended_Code_Number_System_preceded_by_0Null()
            Me(Me.tableidata.Coupon_Extended_Code_Number_System_preceded_by_0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Coupon_code_ID__North_America_Null() As Boolean
            Return Me.IsNull(Me.tableidata._Coupon_code_ID__North_America_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Coupon_code_ID__North_America_Null()
            Me(Me.tableidata._Coupon_code_ID__North_America_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsExtended_Packaging_URLNull() As Boolean
            Return Me.IsNull(Me.tableidata.Extended_Packaging_URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetExtended_Packaging_URLNull()
            Me(Me.tableidata.Extended_Packaging_URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMutually_Agreed_Between_Trading_PartnersNull() As Boolean
            Return Me.IsNull(Me.tableidata.Mutually_Agreed_Between_Trading_PartnersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMutually_Agreed_Between_Trading_PartnersNull()
            Me(Me.tableidata.Mutually_Agreed_Between_Trading_PartnersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInternal_Company_Codes1Null() As Boolean
            Return Me.IsNull(Me.tableidata.Internal_Company_Codes1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInternal_Company_Codes1Null()
            Me(Me.tableidata.Internal_Company_Codes1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInternal_Company_Codes2Null() As Boolean
            Return Me.IsNull(Me.tableidata.Internal_Company_Codes2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInternal_Company_Codes2Null()
            Me(Me.tableidata.Internal_Company_Codes2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInternal_Company_Codes3Null() As Boolean
            Return Me.IsNull(Me.tableidata.Internal_Company_Codes3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInternal_Company_Codes3Null()
            Me(Me.tableidata.Internal_Company_Codes3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInternal_Company_Codes4Null() As Boolean
            Return Me.IsNull(Me.tableidata.Internal_Company_Codes4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInternal_Company_Codes4Null()
            Me(Me.tableidata.Internal_Company_Codes4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInternal_Company_Codes5Null() As Boolean
            Return Me.IsNull(Me.tableidata.Internal_Company_Codes5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInternal_Company_Codes5Null()
            Me(Me.tableidata.Internal_Company_Codes5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInternal_Company_Codes6Null() As Boolean
            Return Me.IsNull(Me.tableidata.Internal_Company_Codes6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInternal_Company_Codes6Null()
            Me(Me.tableidata.Internal_Company_Codes6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInternal_Company_Codes7Null() As Boolean
            Return Me.IsNull(Me.tableidata.Internal_Company_Codes7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInternal_Company_Codes7Null()
            Me(Me.tableidata.Internal_Company_Codes7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInternal_Company_Codes8Null() As Boolean
            Return Me.IsNull(Me.tableidata.Internal_Company_Codes8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInternal_Company_Codes8Null()
            Me(Me.tableidata.Internal_Company_Codes8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInternal_Company_Codes9Null() As Boolean
            Return Me.IsNull(Me.tableidata.Internal_Company_Codes9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInternal_Company_Codes9Null()
            Me(Me.tableidata.Internal_Company_Codes9Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
