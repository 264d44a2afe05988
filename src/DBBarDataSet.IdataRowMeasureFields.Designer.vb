Option Strict Off
Option Explicit On

Partial Public Class DBBarDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class idataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_WidthDiameter2nd_Dimension_yards_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_WidthDiameter2nd_Dimension_yards_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product WidthDiameter2nd Dimension(yards)' in table '"& _ 
                            "idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_WidthDiameter2nd_Dimension_yards_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_DepthThicknessHeight3rd_Dimension_inches_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_DepthThicknessHeight3rd_Dimension_inches_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product DepthThicknessHeight3rd Dimension(inches)' in table"& _ 
                            " 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_DepthThicknessHeight3rd_Dimension_inches_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_DepthThicknessHeight3rd_Dimension_feet_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_DepthThicknessHeight3rd_Dimension_feet_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product DepthThicknessHeight3rd Dimension(feet)' in table '"& _ 
                            "idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_DepthThicknessHeight3rd_Dimension_feet_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_DepthThickness3rd_Dimension_yards_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_DepthThickness3rd_Dimension_yards_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product DepthThickness3rd Dimension(yards)' in table 'idata"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_DepthThickness3rd_Dimension_yards_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Gross_Weight__kg_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Gross_Weight__kg_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Gross Weight (kg)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Gross_Weight__kg_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Length1st_Dimension__M_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Length1st_Dimension__M_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Length1st Dimension (M)' in table 'idata' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Length1st_Dimension__M_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_WidthDiameter2nd_Dimension__M_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_WidthDiameter2nd_Dimension__M_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container WidthDiameter2nd Dimension (M)' in table 'idata'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_WidthDiameter2nd_Dimension__M_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_DepthThickness3rd_Dimension__M_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_DepthThickness3rd_Dimension__M_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container DepthThickness3rd Dimension (M)' in table 'idata"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_DepthThickness3rd_Dimension__M_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Area__Square_M_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Area__Square_M_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Area (Square M)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Area__Square_M_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Gross_Volume__Lit_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Gross_Volume__Lit_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Gross Volume (Lit)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Gross_Volume__Lit_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Gross_Volume__Cubic_M_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Gross_Volume__Cubic_M_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Gross Volume (Cubic M)' in table 'idata' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Gross_Volume__Cubic_M_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Gross_Weight__Pounds_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Gross_Weight__Pounds_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Gross Weight (Pounds)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Gross_Weight__Pounds_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Length1st_Dimension_inches_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Length1st_Dimension_inches_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Length1st Dimension(inches)' in table 'idata' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Length1st_Dimension_inches_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Length1st_Dimension_feet_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Length1st_Dimension_feet_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Length1st Dimension(feet)' in table 'idata' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Length1st_Dimension_feet_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Length1st_Dimension__yards_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Length1st_Dimension__yards_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Length1st Dimension (yards)' in table 'idata' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Length1st_Dimension__yards_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_WidthDiameter2nd_Dimension_inches_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_WidthDiameter2nd_Dimension_inches_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container WidthDiameter2nd Dimension(inches)' in table 'idata'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_WidthDiameter2nd_Dimension_inches_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_WidthDiameter2nd_Dimension_feet_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_WidthDiameter2nd_Dimension_feet_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container WidthDiameter2nd Dimension(feet)' in table 'idata' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_WidthDiameter2nd_Dimension_feet_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_WidthDiameter2nd_Dimension_yards_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_WidthDiameter2nd_Dimension_yards_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container WidthDiameter2nd Dimension(yards)' in table 'idata' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_WidthDiameter2nd_Dimension_yards_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_DepthThicknessHeight3rd_Dimension_inches_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_DepthThicknessHeight3rd_Dimension_inches_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container DepthThicknessHeight3rd Dimension(inches)' in table "& _ 
                            "'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_DepthThicknessHeight3rd_Dimension_inches_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_DepthThicknessHeight3rd_Dimension_feet_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_DepthThicknessHeight3rd_Dimension_feet_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container DepthThicknessHeight3rd Dimension(feet)' in table '"& _ 
                            "idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_DepthThicknessHeight3rd_Dimension_feet_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_DepthThicknessHeight3rd_Dimension_yards_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_DepthThicknessHeight3rd_Dimension_yards_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container DepthThicknessHeight3rd Dimension(yards)' in table '"& _ 
                            "idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_DepthThicknessHeight3rd_Dimension_yards_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Area__Square_Inches_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Area__Square_Inches_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Area (Square Inches)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Area__Square_Inches_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Area__Square_Feet_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Area__Square_Feet_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Area (Square Feet)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Area__Square_Feet_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Area__Square_Yards_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Area__Square_Yards_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Area (Square Yards)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Area__Square_Yards_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Area__Square_Inches_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Area__Square_Inches_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Area (Square Inches)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Area__Square_Inches_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Area__Square_Feet_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Area__Square_Feet_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Area (Square Feet)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Area__Square_Feet_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Area__Square_Yards_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Area__Square_Yards_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Area (Square Yards)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Area__Square_Yards_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Net_Weight__Troy_Ounces_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Net_Weight__Troy_Ounces_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net Weight (Troy Ounces)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Net_Weight__Troy_Ounces_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Net_WeightVolume__Ounces_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Net_WeightVolume__Ounces_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net WeightVolume (Ounces)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Net_WeightVolume__Ounces_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Volume__Quarts_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Volume__Quarts_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Volume (Quarts)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Volume__Quarts_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Volume__Gallons_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Volume__Gallons_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Volume (Gallons)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Volume__Gallons_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Gross_Volume__Quarts_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Gross_Volume__Quarts_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Gross Volume (Quarts)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Gross_Volume__Quarts_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Container_Gross_Volume__U_S__Gallons_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Container_Gross_Volume__U_S__Gallons_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Container Gross Volume (U_S_ Gallons)' in table 'idata' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Container_Gross_Volume__U_S__Gallons_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Volume__Cubic_Inches_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Volume__Cubic_Inches_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Volume (Cubic Inches)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Volume__Cubic_Inches_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Product_Volume__Cubic_Feet_() As String
            Get
                Try 
                    Return CType(Me(Me.tableidata._Product_Volume__Cubic_Feet_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Product Volume (Cubic Feet)' in table 'idata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableidata._Product_Volume__Cubic_Feet_Column) = value
            End Set
        End Property
        
    End Class
    
End Class
