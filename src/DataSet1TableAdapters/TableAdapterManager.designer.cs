using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Data;
using System.Data.Common;
using System.Data.SqlClient;
using System.Drawing.Design;

using Course;

namespace Course.DataSet1TableAdapters
{
    [System.ComponentModel.DesignerCategory("code")]
    [System.ComponentModel.ToolboxItem(true)]
    [System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    [System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapterManager")]
    public class TableAdapterManager : System.ComponentModel.Component
    {
        private TableAdapterManager.UpdateOrderOption _updateOrder;

        private CustomersTableAdapter _customersTableAdapter;

        private DiscountTableAdapter _discountTableAdapter;

        private EmployeeCredentialsTableAdapter _employeeCredentialsTableAdapter;

        private EmployeesTableAdapter _employeesTableAdapter;

        private GoodsTableAdapter _goodsTableAdapter;

        private GoodsOrderTableAdapter _goodsOrderTableAdapter;

        private GoodsStoreTableAdapter _goodsStoreTableAdapter;

        private RolesTableAdapter _rolesTableAdapter;

        private ShopTableAdapter _shopTableAdapter;

        private ShopCityTableAdapter _shopCityTableAdapter;

        private bool _backupDataSetBeforeUpdate;

        private System.Data.IDbConnection _connection;

        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        public enum UpdateOrderOption
        {
            InsertUpdateDelete = 0,
            UpdateInsertDelete = 1,
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        public TableAdapterManager.UpdateOrderOption UpdateOrder
        {
            get
            {
                return this._updateOrder;
            }
            set
            {
                this._updateOrder = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        [System.ComponentModel.Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", typeof(System.Drawing.Design.UITypeEditor))]
        public CustomersTableAdapter CustomersTableAdapter
        {
            get
            {
                return this._customersTableAdapter;
            }
            set
            {
                this._customersTableAdapter = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        [System.ComponentModel.Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", typeof(System.Drawing.Design.UITypeEditor))]
        public DiscountTableAdapter DiscountTableAdapter
        {
            get
            {
                return this._discountTableAdapter;
            }
            set
            {
                this._discountTableAdapter = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        [System.ComponentModel.Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", typeof(System.Drawing.Design.UITypeEditor))]
        public EmployeeCredentialsTableAdapter EmployeeCredentialsTableAdapter
        {
            get
            {
                return this._employeeCredentialsTableAdapter;
            }
            set
            {
                this._employeeCredentialsTableAdapter = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        [System.ComponentModel.Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", typeof(System.Drawing.Design.UITypeEditor))]
        public EmployeesTableAdapter EmployeesTableAdapter
        {
            get
            {
                return this._employeesTableAdapter;
            }
            set
            {
                this._employeesTableAdapter = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        [System.ComponentModel.Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", typeof(System.Drawing.Design.UITypeEditor))]
        public GoodsTableAdapter GoodsTableAdapter
        {
            get
            {
                return this._goodsTableAdapter;
            }
            set
            {
                this._goodsTableAdapter = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        [System.ComponentModel.Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", typeof(System.Drawing.Design.UITypeEditor))]
        public GoodsOrderTableAdapter GoodsOrderTableAdapter
        {
            get
            {
                return this._goodsOrderTableAdapter;
            }
            set
            {
                this._goodsOrderTableAdapter = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        [System.ComponentModel.Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", typeof(System.Drawing.Design.UITypeEditor))]
        public GoodsStoreTableAdapter GoodsStoreTableAdapter
        {
            get
            {
                return this._goodsStoreTableAdapter;
            }
            set
            {
                this._goodsStoreTableAdapter = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        [System.ComponentModel.Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", typeof(System.Drawing.Design.UITypeEditor))]
        public RolesTableAdapter RolesTableAdapter
        {
            get
            {
                return this._rolesTableAdapter;
            }
            set
            {
                this._rolesTableAdapter = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        [System.ComponentModel.Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", typeof(System.Drawing.Design.UITypeEditor))]
        public ShopTableAdapter ShopTableAdapter
        {
            get
            {
                return this._shopTableAdapter;
            }
            set
            {
                this._shopTableAdapter = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        [System.ComponentModel.Editor("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", typeof(System.Drawing.Design.UITypeEditor))]
        public ShopCityTableAdapter ShopCityTableAdapter
        {
            get
            {
                return this._shopCityTableAdapter;
            }
            set
            {
                this._shopCityTableAdapter = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        public bool BackupDataSetBeforeUpdate
        {
            get
            {
                return this._backupDataSetBeforeUpdate;
            }
            set
            {
                this._backupDataSetBeforeUpdate = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        public System.Data.IDbConnection Connection
        {
            get
            {
                if ((this._connection != null))
                {
                    return this._connection;
                }
                if ((this._customersTableAdapter != null) 
                            && (this._customersTableAdapter.Connection != null))
                {
                    return this._customersTableAdapter.Connection;
                }
                if ((this._discountTableAdapter != null) 
                            && (this._discountTableAdapter.Connection != null))
                {
                    return this._discountTableAdapter.Connection;
                }
                if ((this._employeeCredentialsTableAdapter != null) 
                            && (this._employeeCredentialsTableAdapter.Connection != null))
                {
                    return this._employeeCredentialsTableAdapter.Connection;
                }
                if ((this._employeesTableAdapter != null) 
                            && (this._employeesTableAdapter.Connection != null))
                {
                    return this._employeesTableAdapter.Connection;
                }
                if ((this._goodsTableAdapter != null) 
                            && (this._goodsTableAdapter.Connection != null))
                {
                    return this._goodsTableAdapter.Connection;
                }
                if ((this._goodsOrderTableAdapter != null) 
                            && (this._goodsOrderTableAdapter.Connection != null))
                {
                    return this._goodsOrderTableAdapter.Connection;
                }
                if ((this._goodsStoreTableAdapter != null) 
                            && (this._goodsStoreTableAdapter.Connection != null))
                {
                    return this._goodsStoreTableAdapter.Connection;
                }
                if ((this._rolesTableAdapter != null) 
                            && (this._rolesTableAdapter.Connection != null))
                {
                    return this._rolesTableAdapter.Connection;
                }
                if ((this._shopTableAdapter != null) 
                            && (this._shopTableAdapter.Connection != null))
                {
                    return this._shopTableAdapter.Connection;
                }
                if ((this._shopCityTableAdapter != null) 
                            && (this._shopCityTableAdapter.Connection != null))
                {
                    return this._shopCityTableAdapter.Connection;
                }
                return null;
            }
            set
            {
                this._connection = value;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        [System.ComponentModel.Browsable(false)]
        public int TableAdapterInstanceCount
        {
            get
            {
                int count = 0;
                if ((this._customersTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._discountTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._employeeCredentialsTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._employeesTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._goodsTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._goodsOrderTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._goodsStoreTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._rolesTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._shopTableAdapter != null))
                {
                    count = (count + 1);
                }
                if ((this._shopCityTableAdapter != null))
                {
                    count = (count + 1);
                }
                return count;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        private int UpdateUpdatedRows(DataSet1 dataSet, System.Collections.Generic.List<System.Data.DataRow> allChangedRows, System.Collections.Generic.List<System.Data.DataRow> allAddedRows)
        {
            int updatedRows = 0;
            if ((this._shopCityTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.ShopCity.Select(null, null, DataViewRowState.ModifiedCurrent);
                rows = this.GetRealUpdatedRows(rows, allAddedRows);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    updatedRows = (updatedRows + this._shopCityTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._rolesTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Roles.Select(null, null, DataViewRowState.ModifiedCurrent);
                rows = this.GetRealUpdatedRows(rows, allAddedRows);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    updatedRows = (updatedRows + this._rolesTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._shopTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Shop.Select(null, null, DataViewRowState.ModifiedCurrent);
                rows = this.GetRealUpdatedRows(rows, allAddedRows);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    updatedRows = (updatedRows + this._shopTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._employeesTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Employees.Select(null, null, DataViewRowState.ModifiedCurrent);
                rows = this.GetRealUpdatedRows(rows, allAddedRows);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    updatedRows = (updatedRows + this._employeesTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._customersTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Customers.Select(null, null, DataViewRowState.ModifiedCurrent);
                rows = this.GetRealUpdatedRows(rows, allAddedRows);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    updatedRows = (updatedRows + this._customersTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._goodsTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Goods.Select(null, null, DataViewRowState.ModifiedCurrent);
                rows = this.GetRealUpdatedRows(rows, allAddedRows);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    updatedRows = (updatedRows + this._goodsTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._discountTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Discount.Select(null, null, DataViewRowState.ModifiedCurrent);
                rows = this.GetRealUpdatedRows(rows, allAddedRows);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    updatedRows = (updatedRows + this._discountTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._employeeCredentialsTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.EmployeeCredentials.Select(null, null, DataViewRowState.ModifiedCurrent);
                rows = this.GetRealUpdatedRows(rows, allAddedRows);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    updatedRows = (updatedRows + this._employeeCredentialsTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._goodsOrderTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.GoodsOrder.Select(null, null, DataViewRowState.ModifiedCurrent);
                rows = this.GetRealUpdatedRows(rows, allAddedRows);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    updatedRows = (updatedRows + this._goodsOrderTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._goodsStoreTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.GoodsStore.Select(null, null, DataViewRowState.ModifiedCurrent);
                rows = this.GetRealUpdatedRows(rows, allAddedRows);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    updatedRows = (updatedRows + this._goodsStoreTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            return updatedRows;
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        private int UpdateInsertedRows(DataSet1 dataSet, System.Collections.Generic.List<System.Data.DataRow> allAddedRows)
        {
            int insertedRows = 0;
            if ((this._shopCityTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.ShopCity.Select(null, null, DataViewRowState.Added);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    insertedRows = (insertedRows + this._shopCityTableAdapter.Update(rows));
                    allAddedRows.AddRange(rows);
                }
            }
            if ((this._rolesTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Roles.Select(null, null, DataViewRowState.Added);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    insertedRows = (insertedRows + this._rolesTableAdapter.Update(rows));
                    allAddedRows.AddRange(rows);
                }
            }
            if ((this._shopTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Shop.Select(null, null, DataViewRowState.Added);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    insertedRows = (insertedRows + this._shopTableAdapter.Update(rows));
                    allAddedRows.AddRange(rows);
                }
            }
            if ((this._employeesTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Employees.Select(null, null, DataViewRowState.Added);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    insertedRows = (insertedRows + this._employeesTableAdapter.Update(rows));
                    allAddedRows.AddRange(rows);
                }
            }
            if ((this._customersTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Customers.Select(null, null, DataViewRowState.Added);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    insertedRows = (insertedRows + this._customersTableAdapter.Update(rows));
                    allAddedRows.AddRange(rows);
                }
            }
            if ((this._goodsTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Goods.Select(null, null, DataViewRowState.Added);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    insertedRows = (insertedRows + this._goodsTableAdapter.Update(rows));
                    allAddedRows.AddRange(rows);
                }
            }
            if ((this._discountTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Discount.Select(null, null, DataViewRowState.Added);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    insertedRows = (insertedRows + this._discountTableAdapter.Update(rows));
                    allAddedRows.AddRange(rows);
                }
            }
            if ((this._employeeCredentialsTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.EmployeeCredentials.Select(null, null, DataViewRowState.Added);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    insertedRows = (insertedRows + this._employeeCredentialsTableAdapter.Update(rows));
                    allAddedRows.AddRange(rows);
                }
            }
            if ((this._goodsOrderTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.GoodsOrder.Select(null, null, DataViewRowState.Added);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    insertedRows = (insertedRows + this._goodsOrderTableAdapter.Update(rows));
                    allAddedRows.AddRange(rows);
                }
            }
            if ((this._goodsStoreTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.GoodsStore.Select(null, null, DataViewRowState.Added);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    insertedRows = (insertedRows + this._goodsStoreTableAdapter.Update(rows));
                    allAddedRows.AddRange(rows);
                }
            }
            return insertedRows;
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        private int UpdateDeletedRows(DataSet1 dataSet, System.Collections.Generic.List<System.Data.DataRow> allChangedRows)
        {
            int deletedRows = 0;
            if ((this._goodsStoreTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.GoodsStore.Select(null, null, DataViewRowState.Deleted);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    deletedRows = (deletedRows + this._goodsStoreTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._goodsOrderTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.GoodsOrder.Select(null, null, DataViewRowState.Deleted);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    deletedRows = (deletedRows + this._goodsOrderTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._employeeCredentialsTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.EmployeeCredentials.Select(null, null, DataViewRowState.Deleted);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    deletedRows = (deletedRows + this._employeeCredentialsTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._discountTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Discount.Select(null, null, DataViewRowState.Deleted);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    deletedRows = (deletedRows + this._discountTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._goodsTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Goods.Select(null, null, DataViewRowState.Deleted);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    deletedRows = (deletedRows + this._goodsTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._customersTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Customers.Select(null, null, DataViewRowState.Deleted);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    deletedRows = (deletedRows + this._customersTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._employeesTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Employees.Select(null, null, DataViewRowState.Deleted);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    deletedRows = (deletedRows + this._employeesTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._shopTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Shop.Select(null, null, DataViewRowState.Deleted);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    deletedRows = (deletedRows + this._shopTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._rolesTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.Roles.Select(null, null, DataViewRowState.Deleted);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    deletedRows = (deletedRows + this._rolesTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            if ((this._shopCityTableAdapter != null))
            {
                System.Data.DataRow[] rows = dataSet.ShopCity.Select(null, null, DataViewRowState.Deleted);
                if (((rows != null) 
                            && (0 < rows.Length)))
                {
                    deletedRows = (deletedRows + this._shopCityTableAdapter.Update(rows));
                    allChangedRows.AddRange(rows);
                }
            }
            return deletedRows;
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        private System.Data.DataRow[] GetRealUpdatedRows(System.Data.DataRow[] updatedRows, System.Collections.Generic.List<System.Data.DataRow> allAddedRows)
        {
            if (((updatedRows == null) 
                        || (updatedRows.Length < 1)))
            {
                return updatedRows;
            }
            if (((allAddedRows == null) 
                        || (allAddedRows.Count < 1)))
            {
                return updatedRows;
            }
            System.Collections.Generic.List<System.Data.DataRow> realUpdatedRows = new System.Collections.Generic.List<System.Data.DataRow>();
            for (int i = 0; (i < updatedRows.Length); i = (i + 1))
            {
                System.Data.DataRow row = updatedRows[i];
                if ((allAddedRows.Contains(row) == false))
                {
                    realUpdatedRows.Add(row);
                }
            }
            return realUpdatedRows.ToArray();
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        public virtual int UpdateAll(DataSet1 dataSet)
        {
            if ((dataSet == null))
            {
                throw new System.ArgumentNullException("dataSet");
            }
            if ((dataSet.HasChanges() == false))
            {
                return 0;
            }
            if (((this._customersTableAdapter != null) 
                        && (this.MatchTableAdapterConnection(this._customersTableAdapter.Connection) == false)))
            {
                throw new System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, должны использовать одинаковую строку подключения.");
            }
            if (((this._discountTableAdapter != null) 
                        && (this.MatchTableAdapterConnection(this._discountTableAdapter.Connection) == false)))
            {
                throw new System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, должны использовать одинаковую строку подключения.");
            }
            if (((this._employeeCredentialsTableAdapter != null) 
                        && (this.MatchTableAdapterConnection(this._employeeCredentialsTableAdapter.Connection) == false)))
            {
                throw new System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, должны использовать одинаковую строку подключения.");
            }
            if (((this._employeesTableAdapter != null) 
                        && (this.MatchTableAdapterConnection(this._employeesTableAdapter.Connection) == false)))
            {
                throw new System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, должны использовать одинаковую строку подключения.");
            }
            if (((this._goodsTableAdapter != null) 
                        && (this.MatchTableAdapterConnection(this._goodsTableAdapter.Connection) == false)))
            {
                throw new System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, должны использовать одинаковую строку подключения.");
            }
            if (((this._goodsOrderTableAdapter != null) 
                        && (this.MatchTableAdapterConnection(this._goodsOrderTableAdapter.Connection) == false)))
            {
                throw new System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, должны использовать одинаковую строку подключения.");
            }
            if (((this._goodsStoreTableAdapter != null) 
                        && (this.MatchTableAdapterConnection(this._goodsStoreTableAdapter.Connection) == false)))
            {
                throw new System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, должны использовать одинаковую строку подключения.");
            }
            if (((this._rolesTableAdapter != null) 
                        && (this.MatchTableAdapterConnection(this._rolesTableAdapter.Connection) == false)))
            {
                throw new System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, должны использовать одинаковую строку подключения.");
            }
            if (((this._shopTableAdapter != null) 
                        && (this.MatchTableAdapterConnection(this._shopTableAdapter.Connection) == false)))
            {
                throw new System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, должны использовать одинаковую строку подключения.");
            }
            if (((this._shopCityTableAdapter != null) 
                        && (this.MatchTableAdapterConnection(this._shopCityTableAdapter.Connection) == false)))
            {
                throw new System.ArgumentException("Все адаптеры таблицы, управляемые диспетчером адаптера таблицы TableAdapterManager, должны использовать одинаковую строку подключения.");
            }
            System.Data.IDbConnection connection = this.Connection;
            if ((connection == null))
            {
                throw new System.ApplicationException("TableAdapterManager не содержит сведений о подключении. Укажите для каждого адаптера таблицы TableAdapterManager допустимый экземпляр адаптера таблицы.");
            }
            bool openedConnection = false;
            if (((connection.State & System.Data.ConnectionState.Broken) == System.Data.ConnectionState.Broken))
            {
                connection.Close();
            }
            if ((connection.State == System.Data.ConnectionState.Closed))
            {
                connection.Open();
                openedConnection = true;
            }
            System.Data.IDbTransaction transaction = connection.BeginTransaction();
            if ((transaction == null))
            {
                throw new System.ApplicationException("Не удается начать транзакцию. Текущее соединение данных не поддерживает транзакции или текущее состояние не позволяет начать транзакцию.");
            }
            System.Collections.Generic.List<System.Data.DataRow> allChangedRows = new System.Collections.Generic.List<System.Data.DataRow>();
            System.Collections.Generic.List<System.Data.DataRow> allAddedRows = new System.Collections.Generic.List<System.Data.DataRow>();
            System.Collections.Generic.List<System.Data.Common.DataAdapter> adaptersWithAcceptChangesDuringUpdate = new System.Collections.Generic.List<System.Data.Common.DataAdapter>();
            System.Collections.Generic.Dictionary<object, System.Data.IDbConnection> revertConnections = new System.Collections.Generic.Dictionary<object, System.Data.IDbConnection>();
            int result = 0;
            System.Data.DataSet backupDataSet = null;
            if (this.BackupDataSetBeforeUpdate)
            {
                backupDataSet = new System.Data.DataSet();
                backupDataSet.Merge(dataSet);
            }
            try
            {
                if ((this._customersTableAdapter != null))
                {
                    revertConnections.Add(this._customersTableAdapter, this._customersTableAdapter.Connection);
                    this._customersTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(connection));
                    this._customersTableAdapter.Transaction = ((System.Data.SqlClient.SqlTransaction)(transaction));
                    if (this._customersTableAdapter.Adapter.AcceptChangesDuringUpdate)
                    {
                        this._customersTableAdapter.Adapter.AcceptChangesDuringUpdate = false;
                        adaptersWithAcceptChangesDuringUpdate.Add(this._customersTableAdapter.Adapter);
                    }
                }
                if ((this._discountTableAdapter != null))
                {
                    revertConnections.Add(this._discountTableAdapter, this._discountTableAdapter.Connection);
                    this._discountTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(connection));
                    this._discountTableAdapter.Transaction = ((System.Data.SqlClient.SqlTransaction)(transaction));
                    if (this._discountTableAdapter.Adapter.AcceptChangesDuringUpdate)
                    {
                        this._discountTableAdapter.Adapter.AcceptChangesDuringUpdate = false;
                        adaptersWithAcceptChangesDuringUpdate.Add(this._discountTableAdapter.Adapter);
                    }
                }
                if ((this._employeeCredentialsTableAdapter != null))
                {
                    revertConnections.Add(this._employeeCredentialsTableAdapter, this._employeeCredentialsTableAdapter.Connection);
                    this._employeeCredentialsTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(connection));
                    this._employeeCredentialsTableAdapter.Transaction = ((System.Data.SqlClient.SqlTransaction)(transaction));
                    if (this._employeeCredentialsTableAdapter.Adapter.AcceptChangesDuringUpdate)
                    {
                        this._employeeCredentialsTableAdapter.Adapter.AcceptChangesDuringUpdate = false;
                        adaptersWithAcceptChangesDuringUpdate.Add(this._employeeCredentialsTableAdapter.Adapter);
                    }
                }
                if ((this._employeesTableAdapter != null))
                {
                    revertConnections.Add(this._employeesTableAdapter, this._employeesTableAdapter.Connection);
                    this._employeesTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(connection));
                    this._employeesTableAdapter.Transaction = ((System.Data.SqlClient.SqlTransaction)(transaction));
                    if (this._employeesTableAdapter.Adapter.AcceptChangesDuringUpdate)
                    {
                        this._employeesTableAdapter.Adapter.AcceptChangesDuringUpdate = false;
                        adaptersWithAcceptChangesDuringUpdate.Add(this._employeesTableAdapter.Adapter);
                    }
                }
                if ((this._goodsTableAdapter != null))
                {
                    revertConnections.Add(this._goodsTableAdapter, this._goodsTableAdapter.Connection);
                    this._goodsTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(connection));
                    this._goodsTableAdapter.Transaction = ((System.Data.SqlClient.SqlTransaction)(transaction));
                    if (this._goodsTableAdapter.Adapter.AcceptChangesDuringUpdate)
                    {
                        this._goodsTableAdapter.Adapter.AcceptChangesDuringUpdate = false;
                        adaptersWithAcceptChangesDuringUpdate.Add(this._goodsTableAdapter.Adapter);
                    }
                }
                if ((this._goodsOrderTableAdapter != null))
                {
                    revertConnections.Add(this._goodsOrderTableAdapter, this._goodsOrderTableAdapter.Connection);
                    this._goodsOrderTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(connection));
                    this._goodsOrderTableAdapter.Transaction = ((System.Data.SqlClient.SqlTransaction)(transaction));
                    if (this._goodsOrderTableAdapter.Adapter.AcceptChangesDuringUpdate)
                    {
                        this._goodsOrderTableAdapter.Adapter.AcceptChangesDuringUpdate = false;
                        adaptersWithAcceptChangesDuringUpdate.Add(this._goodsOrderTableAdapter.Adapter);
                    }
                }
                if ((this._goodsStoreTableAdapter != null))
                {
                    revertConnections.Add(this._goodsStoreTableAdapter, this._goodsStoreTableAdapter.Connection);
                    this._goodsStoreTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(connection));
                    this._goodsStoreTableAdapter.Transaction = ((System.Data.SqlClient.SqlTransaction)(transaction));
                    if (this._goodsStoreTableAdapter.Adapter.AcceptChangesDuringUpdate)
                    {
                        this._goodsStoreTableAdapter.Adapter.AcceptChangesDuringUpdate = false;
                        adaptersWithAcceptChangesDuringUpdate.Add(this._goodsStoreTableAdapter.Adapter);
                    }
                }
                if ((this._rolesTableAdapter != null))
                {
                    revertConnections.Add(this._rolesTableAdapter, this._rolesTableAdapter.Connection);
                    this._rolesTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(connection));
                    this._rolesTableAdapter.Transaction = ((System.Data.SqlClient.SqlTransaction)(transaction));
                    if (this._rolesTableAdapter.Adapter.AcceptChangesDuringUpdate)
                    {
                        this._rolesTableAdapter.Adapter.AcceptChangesDuringUpdate = false;
                        adaptersWithAcceptChangesDuringUpdate.Add(this._rolesTableAdapter.Adapter);
                    }
                }
                if ((this._shopTableAdapter != null))
                {
                    revertConnections.Add(this._shopTableAdapter, this._shopTableAdapter.Connection);
                    this._shopTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(connection));
                    this._shopTableAdapter.Transaction = ((System.Data.SqlClient.SqlTransaction)(transaction));
                    if (this._shopTableAdapter.Adapter.AcceptChangesDuringUpdate)
                    {
                        this._shopTableAdapter.Adapter.AcceptChangesDuringUpdate = false;
                        adaptersWithAcceptChangesDuringUpdate.Add(this._shopTableAdapter.Adapter);
                    }
                }
                if ((this._shopCityTableAdapter != null))
                {
                    revertConnections.Add(this._shopCityTableAdapter, this._shopCityTableAdapter.Connection);
                    this._shopCityTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(connection));
                    this._shopCityTableAdapter.Transaction = ((System.Data.SqlClient.SqlTransaction)(transaction));
                    if (this._shopCityTableAdapter.Adapter.AcceptChangesDuringUpdate)
                    {
                        this._shopCityTableAdapter.Adapter.AcceptChangesDuringUpdate = false;
                        adaptersWithAcceptChangesDuringUpdate.Add(this._shopCityTableAdapter.Adapter);
                    }
                }
                if ((this.UpdateOrder == TableAdapterManager.UpdateOrderOption.UpdateInsertDelete))
                {
                    result = (result + this.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows));
                    result = (result + this.UpdateInsertedRows(dataSet, allAddedRows));
                }
                else
                {
                    result = (result + this.UpdateInsertedRows(dataSet, allAddedRows));
                    result = (result + this.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows));
                }
                result = (result + this.UpdateDeletedRows(dataSet, allChangedRows));
                transaction.Commit();
                if ((0 < allAddedRows.Count))
                {
                    System.Data.DataRow[] allAddedRowsArray = new System.Data.DataRow[allAddedRows.Count];
                    allAddedRows.CopyTo(allAddedRowsArray);
                    for (int i = 0; (i < allAddedRowsArray.Length); i = (i + 1))
                    {
                        System.Data.DataRow row = allAddedRowsArray[i];
                        row.AcceptChanges();
                    }
                }
                if ((0 < allChangedRows.Count))
                {
                    System.Data.DataRow[] allChangedRowsArray = new System.Data.DataRow[allChangedRows.Count];
                    allChangedRows.CopyTo(allChangedRowsArray);
                    for (int i = 0; (i < allChangedRowsArray.Length); i = (i + 1))
                    {
                        System.Data.DataRow row = allChangedRowsArray[i];
                        row.AcceptChanges();
                    }
                }
            }
            catch (System.Exception ex)
            {
                transaction.Rollback();
                if (this.BackupDataSetBeforeUpdate)
                {
                    System.Diagnostics.Debug.Assert((backupDataSet != null));
                    dataSet.Clear();
                    dataSet.Merge(backupDataSet);
                }
                else
                {
                    if ((0 < allAddedRows.Count))
                    {
                        System.Data.DataRow[] allAddedRowsArray = new System.Data.DataRow[allAddedRows.Count];
                        allAddedRows.CopyTo(allAddedRowsArray);
                        for (int i = 0; (i < allAddedRowsArray.Length); i = (i + 1))
                        {
                            System.Data.DataRow row = allAddedRowsArray[i];
                            row.AcceptChanges();
                            row.SetAdded();
                        }
                    }
                }
                throw ex;
            }
            finally
            {
                if (openedConnection)
                {
                    connection.Close();
                }
                if ((this._customersTableAdapter != null))
                {
                    this._customersTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(revertConnections[this._customersTableAdapter]));
                    this._customersTableAdapter.Transaction = null;
                }
                if ((this._discountTableAdapter != null))
                {
                    this._discountTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(revertConnections[this._discountTableAdapter]));
                    this._discountTableAdapter.Transaction = null;
                }
                if ((this._employeeCredentialsTableAdapter != null))
                {
                    this._employeeCredentialsTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(revertConnections[this._employeeCredentialsTableAdapter]));
                    this._employeeCredentialsTableAdapter.Transaction = null;
                }
                if ((this._employeesTableAdapter != null))
                {
                    this._employeesTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(revertConnections[this._employeesTableAdapter]));
                    this._employeesTableAdapter.Transaction = null;
                }
                if ((this._goodsTableAdapter != null))
                {
                    this._goodsTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(revertConnections[this._goodsTableAdapter]));
                    this._goodsTableAdapter.Transaction = null;
                }
                if ((this._goodsOrderTableAdapter != null))
                {
                    this._goodsOrderTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(revertConnections[this._goodsOrderTableAdapter]));
                    this._goodsOrderTableAdapter.Transaction = null;
                }
                if ((this._goodsStoreTableAdapter != null))
                {
                    this._goodsStoreTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(revertConnections[this._goodsStoreTableAdapter]));
                    this._goodsStoreTableAdapter.Transaction = null;
                }
                if ((this._rolesTableAdapter != null))
                {
                    this._rolesTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(revertConnections[this._rolesTableAdapter]));
                    this._rolesTableAdapter.Transaction = null;
                }
                if ((this._shopTableAdapter != null))
                {
                    this._shopTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(revertConnections[this._shopTableAdapter]));
                    this._shopTableAdapter.Transaction = null;
                }
                if ((this._shopCityTableAdapter != null))
                {
                    this._shopCityTableAdapter.Connection = ((System.Data.SqlClient.SqlConnection)(revertConnections[this._shopCityTableAdapter]));
                    this._shopCityTableAdapter.Transaction = null;
                }
                if ((0 < adaptersWithAcceptChangesDuringUpdate.Count))
                {
                    System.Data.Common.DataAdapter[] adaptersWithAcceptChangesDuringUpdateArray = new System.Data.Common.DataAdapter[adaptersWithAcceptChangesDuringUpdate.Count];
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adaptersWithAcceptChangesDuringUpdateArray);
                    for (int i = 0; (i < adaptersWithAcceptChangesDuringUpdateArray.Length); i = (i + 1))
                    {
                        System.Data.Common.DataAdapter adapter = adaptersWithAcceptChangesDuringUpdateArray[i];
                        adapter.AcceptChangesDuringUpdate = true;
                    }
                }
            }
            return result;
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        protected virtual void SortSelfReferenceRows(System.Data.DataRow[] rows, System.Data.DataRelation relation, bool childFirst)
        {
            System.Array.Sort(rows, new SelfReferenceComparer(relation, childFirst));
        }

        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        private class SelfReferenceComparer : System.Collections.Generic.IComparer<System.Data.DataRow>
        {
            private System.Data.DataRelation _relation;

            private int _childFirst;

            [System.Diagnostics.DebuggerNonUserCode]
            [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
            internal SelfReferenceComparer(System.Data.DataRelation relation, bool childFirst)
            {
                this._relation = relation;
                if (childFirst)
                {
                    this._childFirst = -1;
                }
                else
                {
                    this._childFirst = 1;
                }
            }

            [System.Diagnostics.DebuggerNonUserCode]
            [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
            private System.Data.DataRow GetRoot(System.Data.DataRow row, out int distance)
            {
                System.Diagnostics.Debug.Assert((row != null));
                System.Data.DataRow root = row;
                distance = 0;
                System.Collections.Generic.IDictionary<System.Data.DataRow, System.Data.DataRow> uniqueRows = new System.Collections.Generic.Dictionary<System.Data.DataRow, System.Data.DataRow>();
                uniqueRows[row] = row;
                System.Data.DataRow parent = row.GetParentRow(this._relation, System.Data.DataRowVersion.Default);
                while (((parent != null) 
                            && (uniqueRows.ContainsKey(parent) == false)))
                {
                    distance = (distance + 1);
                    root = parent;
                    uniqueRows[parent] = parent;
                    parent = parent.GetParentRow(this._relation, System.Data.DataRowVersion.Default);
                }
                if ((distance == 0))
                {
                    uniqueRows.Clear();
                    uniqueRows[row] = row;
                    parent = row.GetParentRow(this._relation, System.Data.DataRowVersion.Original);
                    while (((parent != null) 
                                && (uniqueRows.ContainsKey(parent) == false)))
                    {
                        distance = (distance + 1);
                        root = parent;
                        uniqueRows[parent] = parent;
                        parent = parent.GetParentRow(this._relation, System.Data.DataRowVersion.Original);
                    }
                }
                return root;
            }

            [System.Diagnostics.DebuggerNonUserCode]
            [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
            public int Compare(System.Data.DataRow row1, System.Data.DataRow row2)
            {
                if (object.ReferenceEquals(row1, row2))
                {
                    return 0;
                }
                if ((row1 == null))
                {
                    return -1;
                }
                if ((row2 == null))
                {
                    return 1;
                }
                int distance1;
                System.Data.DataRow root1 = this.GetRoot(row1, out distance1);
                int distance2;
                System.Data.DataRow root2 = this.GetRoot(row2, out distance2);
                if (object.ReferenceEquals(root1, root2))
                {
                    return (this._childFirst * distance1.CompareTo(distance2));
                }
                System.Diagnostics.Debug.Assert(((root1.Table != null) 
                            && (root2.Table != null)));
                if ((root1.Table.Rows.IndexOf(root1) < root2.Table.Rows.IndexOf(root2)))
                {
                    return -1;
                }
                return 1;
            }
        }

        [System.Diagnostics.DebuggerNonUserCode]
        [System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")]
        protected virtual bool MatchTableAdapterConnection(System.Data.IDbConnection inputConnection)
        {
            if ((this._connection != null))
            {
                return true;
            }
            if (((this.Connection == null) 
                        || (inputConnection == null)))
            {
                return true;
            }
            if (string.Equals(this.Connection.ConnectionString, inputConnection.ConnectionString, StringComparison.Ordinal))
            {
                return true;
            }
            return false;
        }
    }
}
