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
    End Class
    
End Class
