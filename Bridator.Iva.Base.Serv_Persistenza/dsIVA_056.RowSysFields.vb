' Exposes the Sys_Identity and Sys_NumDic columns of the dtIVA_056 table as Int32 properties on
' the typed row, routing reads and writes through base-class field helpers.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsIVA_056
  Inherits DataSetBase

  Partial Public Class _IVA_056Row
    Inherits DataRowBase

    Public Property Sys_Identity As Int32
      Get
        ' The untyped cell value and the column name go to GetFieldInt, which yields the Int32.
        Return MyBase.GetFieldInt(Of Object)(MyBase.Item(dtIVA_056.Sys_IdentityColumn), dtIVA_056.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        MyBase.SetField(Of Int32)(MyBase.Item(dtIVA_056.Sys_IdentityColumn), value, dtIVA_056.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic As Int32
      Get
        Return MyBase.GetFieldInt(Of Object)(MyBase.Item(dtIVA_056.Sys_NumDicColumn), dtIVA_056.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        ' SetField receives the current cell, the new value and the column name.
        MyBase.SetField(Of Int32)(MyBase.Item(dtIVA_056.Sys_NumDicColumn), value, dtIVA_056.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
