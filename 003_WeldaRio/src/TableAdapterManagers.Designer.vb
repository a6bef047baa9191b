Option Strict Off
Option Explicit On

' The TableAdapterManager of each typed DataSet of this program: the designers set its adapters;
' UpdateAll writes the changed rows of every table through them in one transaction
' (TableAdapterManagerUpdate, parents first). terminalDataSet's tables live in terminal.mdb over OleDb.

Namespace DbsetReportsTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection

        Public Overridable Function UpdateAll(ByVal dataSet As DbsetReports) As Integer
            Return Global.WeldaRio.TableAdapterManagerUpdate.UpdateAll(dataSet, Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete, Me.BackupDataSetBeforeUpdate, Me.Connection, New Object() {})
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace qaimeqaytarTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection
        Public Property malhereketTableAdapter As malhereketTableAdapter
        Public Property mehsulolcuTableAdapter As mehsulolcuTableAdapter
        Public Property PerakendemalhereketTableAdapter As PerakendemalhereketTableAdapter
        Public Property QebznomreTableAdapter As QebznomreTableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As qaimeqaytar) As Integer
            Return Global.WeldaRio.TableAdapterManagerUpdate.UpdateAll(dataSet, Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete, Me.BackupDataSetBeforeUpdate, Me.Connection, New Object() {Me.malhereketTableAdapter, Me.mehsulolcuTableAdapter, Me.PerakendemalhereketTableAdapter, Me.QebznomreTableAdapter})
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setayarTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection
        Public Property AyarTableAdapter As AyarTableAdapter
        Public Property kassalarTableAdapter As kassalarTableAdapter
        Public Property sirketTableAdapter As sirketTableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As setayar) As Integer
            Return Global.WeldaRio.TableAdapterManagerUpdate.UpdateAll(dataSet, Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete, Me.BackupDataSetBeforeUpdate, Me.Connection, New Object() {Me.AyarTableAdapter, Me.kassalarTableAdapter, Me.sirketTableAdapter})
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setbonuskartTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection
        Public Property KartlarTableAdapter As KartlarTableAdapter
        Public Property KatbonushereketTableAdapter As KatbonushereketTableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As setbonuskart) As Integer
            Return Global.WeldaRio.TableAdapterManagerUpdate.UpdateAll(dataSet, Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete, Me.BackupDataSetBeforeUpdate, Me.Connection, New Object() {Me.KartlarTableAdapter, Me.KatbonushereketTableAdapter})
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setgirisTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection
        Public Property AyarTableAdapter As AyarTableAdapter
        Public Property istifadecilerTableAdapter As istifadecilerTableAdapter
        Public Property selahiyetlerTableAdapter As selahiyetlerTableAdapter
        Public Property sirketTableAdapter As sirketTableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As setgiris) As Integer
            Return Global.WeldaRio.TableAdapterManagerUpdate.UpdateAll(dataSet, Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete, Me.BackupDataSetBeforeUpdate, Me.Connection, New Object() {Me.AyarTableAdapter, Me.istifadecilerTableAdapter, Me.selahiyetlerTableAdapter, Me.sirketTableAdapter})
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setkassaTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection
        Public Property kassalarTableAdapter As kassalarTableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As setkassa) As Integer
            Return Global.WeldaRio.TableAdapterManagerUpdate.UpdateAll(dataSet, Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete, Me.BackupDataSetBeforeUpdate, Me.Connection, New Object() {Me.kassalarTableAdapter})
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setodemelerTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection
        Public Property AyarTableAdapter As AyarTableAdapter
        Public Property carilerTableAdapter As carilerTableAdapter
        Public Property hereketlerTableAdapter As hereketlerTableAdapter
        Public Property kassalarTableAdapter As kassalarTableAdapter
        Public Property odemetiplerTableAdapter As odemetiplerTableAdapter
        Public Property teyyinatlarTableAdapter As teyyinatlarTableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As setodemeler) As Integer
            Return Global.WeldaRio.TableAdapterManagerUpdate.UpdateAll(dataSet, Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete, Me.BackupDataSetBeforeUpdate, Me.Connection, New Object() {Me.AyarTableAdapter, Me.carilerTableAdapter, Me.hereketlerTableAdapter, Me.kassalarTableAdapter, Me.odemetiplerTableAdapter, Me.teyyinatlarTableAdapter})
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setperakendeTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection
        Public Property ambarlarTableAdapter As ambarlarTableAdapter
        Public Property AyarTableAdapter As AyarTableAdapter
        Public Property carilerTableAdapter As carilerTableAdapter
        Public Property EmekdasliqTableAdapter As EmekdasliqTableAdapter
        Public Property hereketlerTableAdapter As hereketlerTableAdapter
        Public Property istifadecilerTableAdapter As istifadecilerTableAdapter
        Public Property kassalarTableAdapter As kassalarTableAdapter
        Public Property mehsulolcuTableAdapter As mehsulolcuTableAdapter
        Public Property PegozlemebasliqTableAdapter As PegozlemebasliqTableAdapter
        Public Property PerakendegozleyenmallarTableAdapter As PerakendegozleyenmallarTableAdapter
        Public Property PerakendemalhereketTableAdapter As PerakendemalhereketTableAdapter
        Public Property QebznomreTableAdapter As QebznomreTableAdapter
        Public Property SaticilarTableAdapter As SaticilarTableAdapter
        Public Property selahiyetlerTableAdapter As selahiyetlerTableAdapter
        Public Property SilinmeparolTableAdapter As SilinmeparolTableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As setperakende) As Integer
            Return Global.WeldaRio.TableAdapterManagerUpdate.UpdateAll(dataSet, Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete, Me.BackupDataSetBeforeUpdate, Me.Connection, New Object() {Me.ambarlarTableAdapter, Me.AyarTableAdapter, Me.carilerTableAdapter, Me.EmekdasliqTableAdapter, Me.hereketlerTableAdapter, Me.istifadecilerTableAdapter, Me.kassalarTableAdapter, Me.mehsulolcuTableAdapter, Me.PegozlemebasliqTableAdapter, Me.PerakendegozleyenmallarTableAdapter, Me.PerakendemalhereketTableAdapter, Me.QebznomreTableAdapter, Me.SaticilarTableAdapter, Me.selahiyetlerTableAdapter, Me.SilinmeparolTableAdapter})
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setqebzTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection
        Public Property GirenbonusTableAdapter As GirenbonusTableAdapter
        Public Property sirketTableAdapter As sirketTableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As setqebz) As Integer
            Return Global.WeldaRio.TableAdapterManagerUpdate.UpdateAll(dataSet, Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete, Me.BackupDataSetBeforeUpdate, Me.Connection, New Object() {Me.GirenbonusTableAdapter, Me.sirketTableAdapter})
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setqiymetgoreTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection

        Public Overridable Function UpdateAll(ByVal dataSet As setqiymetgore) As Integer
            Return Global.WeldaRio.TableAdapterManagerUpdate.UpdateAll(dataSet, Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete, Me.BackupDataSetBeforeUpdate, Me.Connection, New Object() {})
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace setsatisqaimeTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection
        Public Property DemoqaimeTableAdapter As DemoqaimeTableAdapter
        Public Property QaimelerTableAdapter As QaimelerTableAdapter
        Public Property SaleResponseDataTableAdapter As SaleResponseDataTableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As setsatisqaime) As Integer
            Return Global.WeldaRio.TableAdapterManagerUpdate.UpdateAll(dataSet, Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete, Me.BackupDataSetBeforeUpdate, Me.Connection, New Object() {Me.DemoqaimeTableAdapter, Me.QaimelerTableAdapter, Me.SaleResponseDataTableAdapter})
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace

Namespace terminalDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection
        Public Property nbaayarTableAdapter As nbaayarTableAdapter
        Public Property terminalayarTableAdapter As terminalayarTableAdapter

        Public Overridable Function UpdateAll(ByVal dataSet As terminalDataSet) As Integer
            If dataSet Is Nothing Then Throw New Global.System.ArgumentNullException(NameOf(dataSet))
            Dim count As Integer = 0
            If Me.terminalayarTableAdapter IsNot Nothing Then count += Me.terminalayarTableAdapter.Update(dataSet.terminalayar)
            If Me.nbaayarTableAdapter IsNot Nothing Then count += Me.nbaayarTableAdapter.Update(dataSet.nbaayar)
            Return count
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
