Option Strict Off
Option Explicit On

Partial Public Class employee_dbDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BulletienWithEmployeNameRow
        Inherits Global.System.Data.DataRow
        
        Private tableBulletienWithEmployeName As BulletienWithEmployeNameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_Bulletien() As String
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.N_BulletienColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Bulletien' in table 'BulletienWithEmployeName' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.N_BulletienColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mois() As String
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.MoisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mois' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.MoisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Annee() As String
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.AnneeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Annee' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.AnneeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_HT() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.N_HTColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_HT' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.N_HTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TH() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.THColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TH' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.THColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_Base() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.S_BaseColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_Base' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.S_BaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_Brut() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.S_BrutColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_Brut' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.S_BrutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_HS_25() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.N_HS_25Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_HS_25' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.N_HS_25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_HS_50() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.N_HS_50Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_HS_50' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.N_HS_50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_HS_100() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.N_HS_100Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_HS_100' in table 'BulletienWithEmployeName' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.N_HS_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HS_Total() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.HS_TotalColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HS_Total' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.HS_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_Anciennete() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.P_AncienneteColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Anciennete' in table 'BulletienWithEmployeName' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.P_AncienneteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_Annee() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.P_AnneeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Annee' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.P_AnneeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_Enfants() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.P_EnfantsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_Enfants' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.P_EnfantsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property T_Retraite() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.T_RetraiteColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T_Retraite' in table 'BulletienWithEmployeName' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.T_RetraiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M_Retraite() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.M_RetraiteColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_Retraite' in table 'BulletienWithEmployeName' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.M_RetraiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property M_CNSS() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.M_CNSSColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_CNSS' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.M_CNSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Net_Payer() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.Net_PayerColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Net_Payer' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.Net_PayerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mat() As String
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.MatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mat' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.MatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dateRec() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.dateRecColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateRec' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.dateRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nom_Prenom() As String
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.Nom_PrenomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom_Prenom' in table 'BulletienWithEmployeName' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.Nom_PrenomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Primes() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.PrimesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Primes' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.PrimesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Taxes() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.TaxesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taxes' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.TaxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateMY() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.DateMYColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateMY' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.DateMYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fonction() As String
            Get
                Try 
                    Return CType(Me(Me.tableBulletienWithEmployeName.FonctionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fonction' in table 'BulletienWithEmployeName' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBulletienWithEmployeName.FonctionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsN_BulletienNull() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.N_BulletienColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetN_BulletienNull()
            Me(Me.tableBulletienWithEmployeName.N_BulletienColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMoisNull() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.MoisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMoisNull()
            Me(Me.tableBulletienWithEmployeName.MoisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnneeNull() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.AnneeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnneeNull()
            Me(Me.tableBulletienWithEmployeName.AnneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsN_HTNull() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.N_HTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetN_HTNull()
            Me(Me.tableBulletienWithEmployeName.N_HTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTHNull() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.THColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTHNull()
            Me(Me.tableBulletienWithEmployeName.THColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS_BaseNull() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.S_BaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS_BaseNull()
            Me(Me.tableBulletienWithEmployeName.S_BaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsS_BrutNull() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.S_BrutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetS_BrutNull()
            Me(Me.tableBulletienWithEmployeName.S_BrutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsN_HS_25Null() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.N_HS_25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetN_HS_25Null()
            Me(Me.tableBulletienWithEmployeName.N_HS_25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsN_HS_50Null() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.N_HS_50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetN_HS_50Null()
            Me(Me.tableBulletienWithEmployeName.N_HS_50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsN_HS_100Null() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.N_HS_100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetN_HS_100Null()
            Me(Me.tableBulletienWithEmployeName.N_HS_100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHS_TotalNull() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.HS_TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHS_TotalNull()
            Me(Me.tableBulletienWithEmployeName.HS_TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_AncienneteNull() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.P_AncienneteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_AncienneteNull()
            Me(Me.tableBulletienWithEmployeName.P_AncienneteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_AnneeNull() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.P_AnneeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_AnneeNull()
            Me(Me.tableBulletienWithEmployeName.P_AnneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP_EnfantsNull() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.P_EnfantsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP_EnfantsNull()
            Me(Me.tableBulletienWithEmployeName.P_EnfantsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsT_RetraiteNull() As Boolean
            Return Me.IsNull(Me.tableBulletienWithEmployeName.T_RetraiteColumn)
        End Function
        
    End Class
    
End Class
