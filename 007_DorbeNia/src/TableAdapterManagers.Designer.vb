Option Strict Off
Option Explicit On

Namespace SETETIKETTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As SETETIKET) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace sayimdatasetTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _malhereketTableAdapter As malhereketTableAdapter
        
        Private _mehsulolcuTableAdapter As mehsulolcuTableAdapter
        
        Private _mehsulTableAdapter As mehsulTableAdapter
        
        Private _qaimelerTableAdapter As QaimelerTableAdapter
        
        Private _qaimetiplerTableAdapter As QaimetiplerTableAdapter
        
        Private _sayilanmehsullarTableAdapter As sayilanmehsullarTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property malhereketTableAdapter() As malhereketTableAdapter
            Get
                Return Me._malhereketTableAdapter
            End Get
            Set
                Me._malhereketTableAdapter = value
            End Set
        End Property
        
        Public Property mehsulolcuTableAdapter() As mehsulolcuTableAdapter
            Get
                Return Me._mehsulolcuTableAdapter
            End Get
            Set
                Me._mehsulolcuTableAdapter = value
            End Set
        End Property
        
        Public Property mehsulTableAdapter() As mehsulTableAdapter
            Get
                Return Me._mehsulTableAdapter
            End Get
            Set
                Me._mehsulTableAdapter = value
            End Set
        End Property
        
        Public Property QaimelerTableAdapter() As QaimelerTableAdapter
            Get
                Return Me._qaimelerTableAdapter
            End Get
            Set
                Me._qaimelerTableAdapter = value
            End Set
        End Property
        
        Public Property QaimetiplerTableAdapter() As QaimetiplerTableAdapter
            Get
                Return Me._qaimetiplerTableAdapter
            End Get
            Set
                Me._qaimetiplerTableAdapter = value
            End Set
        End Property
        
        Public Property sayilanmehsullarTableAdapter() As sayilanmehsullarTableAdapter
            Get
                Return Me._sayilanmehsullarTableAdapter
            End Get
            Set
                Me._sayilanmehsullarTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As sayimdataset) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._malhereketTableAdapter, Me._mehsulolcuTableAdapter, Me._mehsulTableAdapter, Me._qaimelerTableAdapter, Me._qaimetiplerTableAdapter, Me._sayilanmehsullarTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace set_alisraporTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As set_alisrapor) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace set_satisraporTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As set_satisrapor) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setalisTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _ambarlarTableAdapter As ambarlarTableAdapter
        
        Private _ayarTableAdapter As AyarTableAdapter
        
        Private _carilerTableAdapter As carilerTableAdapter
        
        Private _hereketlerTableAdapter As hereketlerTableAdapter
        
        Private _istifadecilerTableAdapter As istifadecilerTableAdapter
        
        Private _malhereketTableAdapter As malhereketTableAdapter
        
        Private _mehsulolcuTableAdapter As mehsulolcuTableAdapter
        
        Private _qaimelerTableAdapter As QaimelerTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property ambarlarTableAdapter() As ambarlarTableAdapter
            Get
                Return Me._ambarlarTableAdapter
            End Get
            Set
                Me._ambarlarTableAdapter = value
            End Set
        End Property
        
        Public Property AyarTableAdapter() As AyarTableAdapter
            Get
                Return Me._ayarTableAdapter
            End Get
            Set
                Me._ayarTableAdapter = value
            End Set
        End Property
        
        Public Property carilerTableAdapter() As carilerTableAdapter
            Get
                Return Me._carilerTableAdapter
            End Get
            Set
                Me._carilerTableAdapter = value
            End Set
        End Property
        
        Public Property hereketlerTableAdapter() As hereketlerTableAdapter
            Get
                Return Me._hereketlerTableAdapter
            End Get
            Set
                Me._hereketlerTableAdapter = value
            End Set
        End Property
        
        Public Property istifadecilerTableAdapter() As istifadecilerTableAdapter
            Get
                Return Me._istifadecilerTableAdapter
            End Get
            Set
                Me._istifadecilerTableAdapter = value
            End Set
        End Property
        
        Public Property malhereketTableAdapter() As malhereketTableAdapter
            Get
                Return Me._malhereketTableAdapter
            End Get
            Set
                Me._malhereketTableAdapter = value
            End Set
        End Property
        
        Public Property mehsulolcuTableAdapter() As mehsulolcuTableAdapter
            Get
                Return Me._mehsulolcuTableAdapter
            End Get
            Set
                Me._mehsulolcuTableAdapter = value
            End Set
        End Property
        
        Public Property QaimelerTableAdapter() As QaimelerTableAdapter
            Get
                Return Me._qaimelerTableAdapter
            End Get
            Set
                Me._qaimelerTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setalis) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._ambarlarTableAdapter, Me._ayarTableAdapter, Me._carilerTableAdapter, Me._hereketlerTableAdapter, Me._istifadecilerTableAdapter, Me._malhereketTableAdapter, Me._mehsulolcuTableAdapter, Me._qaimelerTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setambarTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _ambarlarTableAdapter As ambarlarTableAdapter
        
        Private _malhereketTableAdapter As malhereketTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property ambarlarTableAdapter() As ambarlarTableAdapter
            Get
                Return Me._ambarlarTableAdapter
            End Get
            Set
                Me._ambarlarTableAdapter = value
            End Set
        End Property
        
        Public Property malhereketTableAdapter() As malhereketTableAdapter
            Get
                Return Me._malhereketTableAdapter
            End Get
            Set
                Me._malhereketTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setambar) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._ambarlarTableAdapter, Me._malhereketTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setayarTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _ayarTableAdapter As AyarTableAdapter
        
        Private _sirketTableAdapter As sirketTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property AyarTableAdapter() As AyarTableAdapter
            Get
                Return Me._ayarTableAdapter
            End Get
            Set
                Me._ayarTableAdapter = value
            End Set
        End Property
        
        Public Property sirketTableAdapter() As sirketTableAdapter
            Get
                Return Me._sirketTableAdapter
            End Get
            Set
                Me._sirketTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setayar) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._ayarTableAdapter, Me._sirketTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setbonuskartTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _kartlarTableAdapter As KartlarTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property KartlarTableAdapter() As KartlarTableAdapter
            Get
                Return Me._kartlarTableAdapter
            End Get
            Set
                Me._kartlarTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setbonuskart) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._kartlarTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setcariilkinqaliqTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _ilkinqaliqTableAdapter As ilkinqaliqTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property ilkinqaliqTableAdapter() As ilkinqaliqTableAdapter
            Get
                Return Me._ilkinqaliqTableAdapter
            End Get
            Set
                Me._ilkinqaliqTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setcariilkinqaliq) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._ilkinqaliqTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setcarilerTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _carilerTableAdapter As carilerTableAdapter
        
        Private _cariqrublarTableAdapter As cariqrublarTableAdapter
        
        Private _hereketlerTableAdapter As hereketlerTableAdapter
        
        Private _saticilarTableAdapter As SaticilarTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property carilerTableAdapter() As carilerTableAdapter
            Get
                Return Me._carilerTableAdapter
            End Get
            Set
                Me._carilerTableAdapter = value
            End Set
        End Property
        
        Public Property cariqrublarTableAdapter() As cariqrublarTableAdapter
            Get
                Return Me._cariqrublarTableAdapter
            End Get
            Set
                Me._cariqrublarTableAdapter = value
            End Set
        End Property
        
        Public Property hereketlerTableAdapter() As hereketlerTableAdapter
            Get
                Return Me._hereketlerTableAdapter
            End Get
            Set
                Me._hereketlerTableAdapter = value
            End Set
        End Property
        
        Public Property SaticilarTableAdapter() As SaticilarTableAdapter
            Get
                Return Me._saticilarTableAdapter
            End Get
            Set
                Me._saticilarTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setcariler) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._carilerTableAdapter, Me._cariqrublarTableAdapter, Me._hereketlerTableAdapter, Me._saticilarTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace sethaqqindaTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _haqqindaTableAdapter As haqqindaTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property haqqindaTableAdapter() As haqqindaTableAdapter
            Get
                Return Me._haqqindaTableAdapter
            End Get
            Set
                Me._haqqindaTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As sethaqqinda) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._haqqindaTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setistifadecilerTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _istifadecilerTableAdapter As istifadecilerTableAdapter
        
        Private _lsTableAdapter As lsTableAdapter
        
        Private _selahiyetlerTableAdapter As selahiyetlerTableAdapter
        
        Private _selahiyetyukleTableAdapter As SelahiyetyukleTableAdapter
        
        Private _silinmeparolTableAdapter As SilinmeparolTableAdapter
        
        Private _sirketTableAdapter As sirketTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property istifadecilerTableAdapter() As istifadecilerTableAdapter
            Get
                Return Me._istifadecilerTableAdapter
            End Get
            Set
                Me._istifadecilerTableAdapter = value
            End Set
        End Property
        
        Public Property lsTableAdapter() As lsTableAdapter
            Get
                Return Me._lsTableAdapter
            End Get
            Set
                Me._lsTableAdapter = value
            End Set
        End Property
        
        Public Property selahiyetlerTableAdapter() As selahiyetlerTableAdapter
            Get
                Return Me._selahiyetlerTableAdapter
            End Get
            Set
                Me._selahiyetlerTableAdapter = value
            End Set
        End Property
        
        Public Property SelahiyetyukleTableAdapter() As SelahiyetyukleTableAdapter
            Get
                Return Me._selahiyetyukleTableAdapter
            End Get
            Set
                Me._selahiyetyukleTableAdapter = value
            End Set
        End Property
        
        Public Property SilinmeparolTableAdapter() As SilinmeparolTableAdapter
            Get
                Return Me._silinmeparolTableAdapter
            End Get
            Set
                Me._silinmeparolTableAdapter = value
            End Set
        End Property
        
        Public Property sirketTableAdapter() As sirketTableAdapter
            Get
                Return Me._sirketTableAdapter
            End Get
            Set
                Me._sirketTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setistifadeciler) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._istifadecilerTableAdapter, Me._lsTableAdapter, Me._selahiyetlerTableAdapter, Me._selahiyetyukleTableAdapter, Me._silinmeparolTableAdapter, Me._sirketTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setkassaTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _kassalarTableAdapter As kassalarTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property kassalarTableAdapter() As kassalarTableAdapter
            Get
                Return Me._kassalarTableAdapter
            End Get
            Set
                Me._kassalarTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setkassa) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._kassalarTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setmehsulTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _ayarTableAdapter As AyarTableAdapter
        
        Private _barkodlarTableAdapter As BarkodlarTableAdapter
        
        Private _malhereket1TableAdapter As malhereket1TableAdapter
        
        Private _malhereketTableAdapter As malhereketTableAdapter
        
        Private _mehsulhistoryTableAdapter As mehsulhistoryTableAdapter
        
        Private _mehsulkateqroiyaTableAdapter As mehsulkateqroiyaTableAdapter
        
        Private _mehsulolcuTableAdapter As mehsulolcuTableAdapter
        
        Private _mehsulqrubTableAdapter As mehsulqrubTableAdapter
        
        Private _mehsulTableAdapter As mehsulTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property AyarTableAdapter() As AyarTableAdapter
            Get
                Return Me._ayarTableAdapter
            End Get
            Set
                Me._ayarTableAdapter = value
            End Set
        End Property
        
        Public Property BarkodlarTableAdapter() As BarkodlarTableAdapter
            Get
                Return Me._barkodlarTableAdapter
            End Get
            Set
                Me._barkodlarTableAdapter = value
            End Set
        End Property
        
        Public Property malhereket1TableAdapter() As malhereket1TableAdapter
            Get
                Return Me._malhereket1TableAdapter
            End Get
            Set
                Me._malhereket1TableAdapter = value
            End Set
        End Property
        
        Public Property malhereketTableAdapter() As malhereketTableAdapter
            Get
                Return Me._malhereketTableAdapter
            End Get
            Set
                Me._malhereketTableAdapter = value
            End Set
        End Property
        
        Public Property mehsulhistoryTableAdapter() As mehsulhistoryTableAdapter
            Get
                Return Me._mehsulhistoryTableAdapter
            End Get
            Set
                Me._mehsulhistoryTableAdapter = value
            End Set
        End Property
        
        Public Property mehsulkateqroiyaTableAdapter() As mehsulkateqroiyaTableAdapter
            Get
                Return Me._mehsulkateqroiyaTableAdapter
            End Get
            Set
                Me._mehsulkateqroiyaTableAdapter = value
            End Set
        End Property
        
        Public Property mehsulolcuTableAdapter() As mehsulolcuTableAdapter
            Get
                Return Me._mehsulolcuTableAdapter
            End Get
            Set
                Me._mehsulolcuTableAdapter = value
            End Set
        End Property
        
        Public Property mehsulqrubTableAdapter() As mehsulqrubTableAdapter
            Get
                Return Me._mehsulqrubTableAdapter
            End Get
            Set
                Me._mehsulqrubTableAdapter = value
            End Set
        End Property
        
        Public Property mehsulTableAdapter() As mehsulTableAdapter
            Get
                Return Me._mehsulTableAdapter
            End Get
            Set
                Me._mehsulTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setmehsul) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._ayarTableAdapter, Me._barkodlarTableAdapter, Me._malhereket1TableAdapter, Me._malhereketTableAdapter, Me._mehsulhistoryTableAdapter, Me._mehsulkateqroiyaTableAdapter, Me._mehsulolcuTableAdapter, Me._mehsulqrubTableAdapter, Me._mehsulTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setmiqdarTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _ambarlarTableAdapter As ambarlarTableAdapter
        
        Private _ambarmiqdarTableAdapter As ambarmiqdarTableAdapter
        
        Private _malhereketTableAdapter As malhereketTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property ambarlarTableAdapter() As ambarlarTableAdapter
            Get
                Return Me._ambarlarTableAdapter
            End Get
            Set
                Me._ambarlarTableAdapter = value
            End Set
        End Property
        
        Public Property ambarmiqdarTableAdapter() As ambarmiqdarTableAdapter
            Get
                Return Me._ambarmiqdarTableAdapter
            End Get
            Set
                Me._ambarmiqdarTableAdapter = value
            End Set
        End Property
        
        Public Property malhereketTableAdapter() As malhereketTableAdapter
            Get
                Return Me._malhereketTableAdapter
            End Get
            Set
                Me._malhereketTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setmiqdar) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._ambarlarTableAdapter, Me._ambarmiqdarTableAdapter, Me._malhereketTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setodemelerTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _ayarTableAdapter As AyarTableAdapter
        
        Private _cariilkinqaliqTableAdapter As cariilkinqaliqTableAdapter
        
        Private _carilerTableAdapter As carilerTableAdapter
        
        Private _hereketler1TableAdapter As hereketler1TableAdapter
        
        Private _hereketlerTableAdapter As hereketlerTableAdapter
        
        Private _kassalarTableAdapter As kassalarTableAdapter
        
        Private _odemetiplerTableAdapter As odemetiplerTableAdapter
        
        Private _teyyinatlarTableAdapter As teyyinatlarTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property AyarTableAdapter() As AyarTableAdapter
            Get
                Return Me._ayarTableAdapter
            End Get
            Set
                Me._ayarTableAdapter = value
            End Set
        End Property
        
        Public Property cariilkinqaliqTableAdapter() As cariilkinqaliqTableAdapter
            Get
                Return Me._cariilkinqaliqTableAdapter
            End Get
            Set
                Me._cariilkinqaliqTableAdapter = value
            End Set
        End Property
        
        Public Property carilerTableAdapter() As carilerTableAdapter
            Get
                Return Me._carilerTableAdapter
            End Get
            Set
                Me._carilerTableAdapter = value
            End Set
        End Property
        
        Public Property hereketler1TableAdapter() As hereketler1TableAdapter
            Get
                Return Me._hereketler1TableAdapter
            End Get
            Set
                Me._hereketler1TableAdapter = value
            End Set
        End Property
        
        Public Property hereketlerTableAdapter() As hereketlerTableAdapter
            Get
                Return Me._hereketlerTableAdapter
            End Get
            Set
                Me._hereketlerTableAdapter = value
            End Set
        End Property
        
        Public Property kassalarTableAdapter() As kassalarTableAdapter
            Get
                Return Me._kassalarTableAdapter
            End Get
            Set
                Me._kassalarTableAdapter = value
            End Set
        End Property
        
        Public Property odemetiplerTableAdapter() As odemetiplerTableAdapter
            Get
                Return Me._odemetiplerTableAdapter
            End Get
            Set
                Me._odemetiplerTableAdapter = value
            End Set
        End Property
        
        Public Property teyyinatlarTableAdapter() As teyyinatlarTableAdapter
            Get
                Return Me._teyyinatlarTableAdapter
            End Get
            Set
                Me._teyyinatlarTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setodemeler) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._ayarTableAdapter, Me._cariilkinqaliqTableAdapter, Me._carilerTableAdapter, Me._hereketler1TableAdapter, Me._hereketlerTableAdapter, Me._kassalarTableAdapter, Me._odemetiplerTableAdapter, Me._teyyinatlarTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setperakendeTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _ayarTableAdapter As AyarTableAdapter
        
        Private _mehsulolcuTableAdapter As mehsulolcuTableAdapter
        
        Private _perakendemalhereketTableAdapter As PerakendemalhereketTableAdapter
        
        Private _qaimelerTableAdapter As QaimelerTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property AyarTableAdapter() As AyarTableAdapter
            Get
                Return Me._ayarTableAdapter
            End Get
            Set
                Me._ayarTableAdapter = value
            End Set
        End Property
        
        Public Property mehsulolcuTableAdapter() As mehsulolcuTableAdapter
            Get
                Return Me._mehsulolcuTableAdapter
            End Get
            Set
                Me._mehsulolcuTableAdapter = value
            End Set
        End Property
        
        Public Property PerakendemalhereketTableAdapter() As PerakendemalhereketTableAdapter
            Get
                Return Me._perakendemalhereketTableAdapter
            End Get
            Set
                Me._perakendemalhereketTableAdapter = value
            End Set
        End Property
        
        Public Property QaimelerTableAdapter() As QaimelerTableAdapter
            Get
                Return Me._qaimelerTableAdapter
            End Get
            Set
                Me._qaimelerTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setperakende) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._ayarTableAdapter, Me._mehsulolcuTableAdapter, Me._perakendemalhereketTableAdapter, Me._qaimelerTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setqiymetgoreTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _ayarTableAdapter As AyarTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property AyarTableAdapter() As AyarTableAdapter
            Get
                Return Me._ayarTableAdapter
            End Get
            Set
                Me._ayarTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setqiymetgore) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._ayarTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setsatisTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _herekettoplamTableAdapter As herekettoplamTableAdapter
        
        Private _menfeetTableAdapter As MenfeetTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property herekettoplamTableAdapter() As herekettoplamTableAdapter
            Get
                Return Me._herekettoplamTableAdapter
            End Get
            Set
                Me._herekettoplamTableAdapter = value
            End Set
        End Property
        
        Public Property MenfeetTableAdapter() As MenfeetTableAdapter
            Get
                Return Me._menfeetTableAdapter
            End Get
            Set
                Me._menfeetTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setsatis) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._herekettoplamTableAdapter, Me._menfeetTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setsatis_raporlarTableAdapters
    
    '''<summary>
    '''Update all the tables of the dataset in one transaction, parents first.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _malhereketTableAdapter As malhereketTableAdapter
        
        Private _sayilanmehsullarTableAdapter As sayilanmehsullarTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        Public Property malhereketTableAdapter() As malhereketTableAdapter
            Get
                Return Me._malhereketTableAdapter
            End Get
            Set
                Me._malhereketTableAdapter = value
            End Set
        End Property
        
        Public Property sayilanmehsullarTableAdapter() As sayilanmehsullarTableAdapter
            Get
                Return Me._sayilanmehsullarTableAdapter
            End Get
            Set
                Me._sayilanmehsullarTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Overridable Function UpdateAll(ByVal dataSet As setsatis_raporlar) As Integer
            Return Global.DorbeNia.TableAdapterManagerUpdate.UpdateAll(dataSet, Me._updateOrder = UpdateOrderOption.UpdateInsertDelete, Me._backupDataSetBeforeUpdate, Me._connection, New Object() {Me._malhereketTableAdapter, Me._sayilanmehsullarTableAdapter})
        End Function
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
