Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Assesses_masterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taluka() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.talukaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taluka' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.talukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property district() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.districtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'district' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.districtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pincode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.pincodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pincode' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.pincodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tpno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.tpnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tpno' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.tpnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faxno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.faxnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faxno' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.faxnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailid() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.emailidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailid' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.emailidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property website() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.websiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'website' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.websiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bname() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.bnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bname' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.bnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property panno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.pannoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'panno' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.pannoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iecode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.iecodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iecode' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.iecodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ceregno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.ceregnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ceregno' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.ceregnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eessvsno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.eessvsnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eessvsno' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.eessvsnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property enroll() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.enrollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'enroll' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.enrollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.regnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regno' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.regnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detailprop() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.detailpropColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detailprop' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.detailpropColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tinno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.tinnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tinno' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.tinnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fileno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.filenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fileno' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.filenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cstno() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.cstnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cstno' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.cstnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cstdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.cstdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cstdate' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.cstdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exemption() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.exemptionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exemption' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.exemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deferment() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.defermentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deferment' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.defermentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shd3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.shd3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shd3' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.shd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property juris() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.jurisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'juris' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.jurisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addressj() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.addressjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addressj' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.addressjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property state() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'state' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tpno2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.tpno2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tpno2' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.tpno2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobile' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tindate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.tindateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tindate' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.tindateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lumpsum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.lumpsumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lumpsum' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.lumpsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PermNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.PermNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PermNo' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.PermNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServTxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.ServTxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServTxNo' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.ServTxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSINo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.SSINoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSINo' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.SSINoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuditorNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.AuditorNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuditorNm' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.AuditorNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MembNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.MembNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MembNo' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.MembNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetTyConv() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.RetTyConvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetTyConv' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.RetTyConvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConvMon() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.ConvMonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConvMon' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.ConvMonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRPNM() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.GRPNMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRPNM' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.GRPNMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MunicNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.MunicNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MunicNo' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.MunicNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdtApl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.AdtAplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdtApl' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.AdtAplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eFileApl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssesses_master.eFileAplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eFileApl' in table 'Assesses_master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssesses_master.eFileAplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tableAssesses_master.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrbfnoNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.rbfnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrbfnoNull()
            Me(Me.tableAssesses_master.rbfnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbuildingNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.buildingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbuildingNull()
            Me(Me.tableAssesses_master.buildingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrslNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.rslColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrslNull()
            Me(Me.tableAssesses_master.rslColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsalwNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.alwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetalwNull()
            Me(Me.tableAssesses_master.alwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspostofficeNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.postofficeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpostofficeNull()
            Me(Me.tableAssesses_master.postofficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstalukaNull() As Boolean
            Return Me.IsNull(Me.tableAssesses_master.talukaColumn)
        End Function
        
    End Class
    
End Class
