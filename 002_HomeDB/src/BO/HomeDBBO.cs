/*
 * Reads and writes a MySQL household-accounts database of expenses, incomes and their lookup lists
 * (categories, wares, measures, income types and priorities). Each public method fills one fixed
 * SQL template from the Data region with string.Format, passing text arguments through __escape
 * first. It then hands the SQL to the connector opened in the constructor: ExecuteQuery for
 * changes, ExecuteScalar for counts and sums, and GetDS for row sets. The connector is the only
 * state shared between calls, so an instance must be constructed before any method runs.
 */
using System;
using System.Data;
using System.Globalization;
using MySql.Data.MySqlClient;
using HomeDB.Connection;

namespace HomeDB.BO
{
    class HomeDBBO
    {
        #region Data
        /// <summary>
        /// Opened once by the constructor through GetConnection and used by every query method
        /// afterwards.
        /// </summary>
        private IDBConnector __connector;
        /// <summary>
        /// Each template puts values at numbered {n} placeholders, most of them inside single
        /// quotes, so the argument order in every string.Format call must match the placeholder
        /// numbers.
        /// </summary>
        private string __q_delete_expense = "DELETE FROM `homedb`.`tbl_expenses` WHERE (id_expense='{0}')";
        private string __q_calc_all_expense = "SELECT sum(exps_expense) FROM `homedb`.`tbl_expenses`";
        private string __q_calc_today_expense = "SELECT sum(exps_expense) FROM `homedb`.`tbl_expenses` WHERE (exps_date=CURDATE())";
        /// <summary>
        /// WEEKDAY gives 0 for Monday, so the range starts on Monday; on a Wednesday WEEKDAY is 2
        /// and the sum covers Monday through today.
        /// </summary>
        private string __q_calc_week_expense = "SELECT sum(exps_expense) FROM `homedb`.`tbl_expenses` WHERE (exps_date>=date_sub(CURDATE(),INTERVAL WEEKDAY(CURDATE()) DAY)) and (exps_date<=CURDATE())";
        /// <summary>
        /// Subtracting DAYOFMONTH minus one days lands on the first of the month; on the 15th, 14
        /// days are subtracted.
        /// </summary>
        private string __q_calc_month_expense = "SELECT sum(exps_expense) FROM `homedb`.`tbl_expenses` WHERE (exps_date>=date_sub(CURDATE(),INTERVAL DAYOFMONTH(CURDATE())-1 DAY)) and (exps_date<=CURDATE())";
        /// <summary>
        /// Placeholder {0} is the expense id used only in the WHERE clause; the new column values
        /// start at {1}.
        /// </summary>
        private string __q_update_expense = "UPDATE `homedb`.`tbl_expenses` SET ware_id='{1}', mc_id='{2}', exps_comment='{3}', exps_date='{4}', exps_count='{5}', exps_expense='{6}' WHERE id_expense='{0}'";
        private string __q_add_new_expense = "INSERT INTO `homedb`.`tbl_expenses` (ware_id, mc_id, exps_comment, exps_date, exps_count, exps_expense) VALUES('{0}', '{1}', '{2}', '{3}', '{4}', '{5}')";
        private string __q_get_expense = "SELECT * FROM `homedb`.`tbl_expenses` WHERE (id_expense='{0}')";
        private string __q_get_expenses = "SELECT * FROM `homedb`.`tbl_expenses`";
        /// <summary>
        /// Inner joins swap ids for names, so an expense whose measure, ware, category or priority
        /// has no matching row is left out. The unary minus turns each date into a negated number,
        /// so later dates sort first.
        /// </summary>
        private string __q_get_expenses_friendly =
            "SELECT id_expense, exps_date, ctgr_name, ware_name, exps_comment, exps_count, mc_name, exps_expense, pr_name "+
            "FROM `homedb`.`tbl_expenses` exp, `homedb`.`tbl_curr_mesure`, `homedb`.`tbl_wares`, `homedb`.`tbl_categories`, `homedb`.`tbl_priority` " +
            "WHERE (id_mc=mc_id) and (category_id=id_category) and (id_ware=ware_id) and (ware_priority=id_priority) " +
            "ORDER BY - exps_date, ctgr_name, ware_name, mc_name, exps_comment";
        /// <summary>
        /// The same query as the unfiltered friendly view, with extra conditions inserted at {0};
        /// the filter text must never be empty or the SQL becomes "and()".
        /// </summary>
        private string __q_get_expenses_friendly_filter =
            "SELECT id_expense, exps_date, ctgr_name, ware_name, exps_comment, exps_count, mc_name, exps_expense, pr_name "+
            "FROM `homedb`.`tbl_expenses` exp, `homedb`.`tbl_curr_mesure`, `homedb`.`tbl_wares`, `homedb`.`tbl_categories`, `homedb`.`tbl_priority` " +
            "WHERE (id_mc=mc_id) and (category_id=id_category) and (id_ware=ware_id) and (ware_priority=id_priority) " +
            "and({0})" +
            "ORDER BY - exps_date, ctgr_name, ware_name, mc_name, exps_comment";
        private string __q_income_type_exists = "SELECT Count(*) FROM `homedb`.`tbl_income_type` Where intp_name='{0}'";
        private string __q_add_new_income_type = "INSERT INTO `homedb`.`tbl_income_type` (intp_name) VALUES ('{0}')";
        private string __q_get_income_type = "SELECT * FROM `homedb`.`tbl_income_type` ORDER BY intp_name";
        private string __q_category_exists = "SELECT Count(*) FROM `homedb`.`tbl_categories` Where ctgr_name='{0}'";
        private string __q_add_new_category = "INSERT INTO `homedb`.`tbl_categories` (ctgr_name) VALUES ('{0}')";
        private string __q_get_categories = "SELECT * FROM `homedb`.`tbl_categories` ORDER BY ctgr_name";
        private string __q_mc_exists = "SELECT Count(*) FROM `homedb`.`tbl_curr_mesure` Where mc_name='{0}'";
        private string __q_add_new_mc = "INSERT INTO `homedb`.`tbl_curr_mesure` (mc_name) VALUES ('{0}')";
        private string __q_get_mc = "SELECT * FROM `homedb`.`tbl_curr_mesure` ORDER BY mc_name";
        /// <summary>
        /// Returns the category row, not the ware row, for the given ware id.
        /// </summary>
        private string __q_get_ware_category = "SELECT cat.* FROM `homedb`.`tbl_wares`, `homedb`.`tbl_categories` cat WHERE (cat.id_category=category_id)and(id_ware='{0}')";
        private string __q_ware_exists = "SELECT Count(*) FROM `homedb`.`tbl_wares` Where (category_id='{0}')and(ware_name='{1}')";
        private string __q_add_new_ware = "INSERT INTO `homedb`.`tbl_wares` (category_id, ware_name, ware_priority) VALUES ('{0}', '{1}', '{2}')";
        private string __q_get_wares = "SELECT * FROM `homedb`.`tbl_wares` WHERE category_id='{0}' ORDER BY ware_name";
        private string __q_get_all_wares = "SELECT * FROM `homedb`.`tbl_wares` ORDER BY ware_name";
        private string __q_rename_ware = "UPDATE `homedb`.`tbl_wares` SET ware_name='{1}' WHERE id_ware='{0}'";
        private string __q_move_ware = "UPDATE `homedb`.`tbl_wares` SET category_id='{1}' WHERE id_ware='{0}'";
        private string __q_get_ware = "SELECT * FROM `homedb`.`tbl_wares` WHERE id_ware='{0}'";
        /// <summary>
        /// Two statements in one string, so the connector has to run a batch: the ware is deleted
        /// first and then every expense that refers to it.
        /// </summary>
        private string __q_delete_ware = "DELETE FROM `homedb`.`tbl_wares` WHERE id_ware='{0}';"+
            "DELETE FROM `homedb`.`tbl_expenses` WHERE ware_id='{0}'";
        private string __q_update_ware = "UPDATE `homedb`.`tbl_wares` SET category_id='{1}', ware_name='{2}', ware_priority='{3}' WHERE id_ware='{0}'";
        private string __q_add_new_income = "INSERT INTO `homedb`.`tbl_income` (income_type_id, inco_date, inco_comment, inco_value) VALUES ('{0}', '{1}', '{2}', '{3}')";
        /// <summary>
        /// Unlike the other templates, the id here is not quoted.
        /// </summary>
        private string __q_get_income = "SELECT * FROM `homedb`.`tbl_income` WHERE id_income={0}";
        private string __q_get_incomes = "SELECT * FROM `homedb`.`tbl_income`";
        /// <summary>
        /// Newest income first, then by type name, then larger values first within the same date
        /// and type.
        /// </summary>
        private string __q_get_incomes_friendly = "SELECT id_income, intp_name, inco_date, inco_value, inco_comment FROM `homedb`.`tbl_income`, `homedb`.`tbl_income_type` WHERE (id_income_type=income_type_id) ORDER BY -inco_date, intp_name, -inco_value, inco_comment";
        private string __q_update_income = "UPDATE `homedb`.`tbl_income` SET income_type_id='{1}', inco_date='{2}', inco_comment='{3}', inco_value='{4}' WHERE id_income='{0}'";
        private string __q_delete_income = "DELETE FROM `homedb`.`tbl_income` WHERE id_income='{0}'";
        private string __q_get_priority = "SELECT * FROM `homedb`.`tbl_priority`";
        #endregion

        public HomeDBBO()
        {
            __connector = GetConnection();
        }

        ~HomeDBBO()
        {
            __connector = null;
        }

        #region Common
        /// <summary>
        /// Returns the first result table even when it has no rows; null only when the query
        /// produced no table.
        /// </summary>
        private DataTable __get_table(string sql)
        {
            DataTable ret = null;
            DataSet ds = __connector.GetDS(sql);
            if (ds.Tables.Count != 0)
            {
                ret = ds.Tables[0];
            }
            return ret;
        }

        /// <summary>
        /// Returns the first row of the first table, or null when there is no table or the table is
        /// empty.
        /// </summary>
        private DataRow __get_row(string sql)
        {
            DataRow ret = null;
            DataSet ds = __connector.GetDS(sql);
            if (ds.Tables.Count != 0)
            {
                if (ds.Tables[0].Rows.Count != 0)
                {
                    ret = ds.Tables[0].Rows[0];
                }
            }
            return ret;
        }

        /// <summary>
        /// A null argument stays null, and string.Format renders null as an empty string, so a null
        /// comment or name is stored as ''.
        /// </summary>
        private static string __escape(string value)
        {
            if (value == null)
            {
                return null;
            }
            return MySqlHelper.EscapeString(value);
        }

        /// <summary>
        /// Each call creates and connects a new connector; the constructor keeps only the one it
        /// gets.
        /// </summary>
        public IDBConnector GetConnection()
        {
            IDBConnector ret = new MySQLDBConnect();
            ret.Connect();
            return ret;
        }
        #endregion

        #region Category
        /// <summary>
        /// COUNT(*) comes back as a 64-bit integer, hence the cast to long; any other boxed type
        /// would throw InvalidCastException.
        /// </summary>
        public bool CategoryExists(string category_name)
        {
            string q = string.Format(__q_category_exists, __escape(category_name));
            return ((long)__connector.ExecuteScalar(q) != 0);
        }

        public void AddNewCategory(string category_name)
        {
            string q = string.Format(__q_add_new_category, __escape(category_name));
            __connector.ExecuteQuery(q);
        }
        #endregion

        #region Wares
        /// <summary>
        /// Returns null when there are no categories, not an empty table, so callers must check for
        /// null before binding.
        /// </summary>
        public DataTable GetCategories()
        {
            DataTable ret = null;
            DataSet ds = __connector.GetDS(__q_get_categories);
            if (ds.Tables.Count != 0)
            {
                if (ds.Tables[0].Rows.Count != 0)
                {
                    ret = ds.Tables[0];
                }
            }            
            return ret;
        }

        /// <summary>
        /// Looks for the name only within the given category, so the same name under another
        /// category counts as not existing.
        /// </summary>
        public bool WareExists(uint category_id, string ware_name)
        {
            string q = string.Format(__q_ware_exists, category_id, __escape(ware_name));
            return ((long)__connector.ExecuteScalar(q) != 0);
        }

        public void AddNewWare(uint category_id, string ware_name, uint ware_priority)
        {
            string q = string.Format(__q_add_new_ware, category_id, __escape(ware_name),ware_priority);
            __connector.ExecuteQuery(q);
        }

        /// <summary>
        /// Null when no ware has this id.
        /// </summary>
        public DataRow GetWare(uint ware_id)
        {
            return __get_row(string.Format(__q_get_ware, ware_id));
        }

        /// <summary>
        /// Overwrites category, name and priority together; callers that change only one of them
        /// should pass the current values of the others.
        /// </summary>
        public void UpdateWare(uint ware_id, uint category_id, string ware_name, uint ware_priority)
        {
            string q = string.Format(__q_update_ware, ware_id, category_id, __escape(ware_name), ware_priority);
            __connector.ExecuteQuery(q);
        }

        public DataRow GetWareCategory(uint ware_id)
        {
            string q = string.Format(__q_get_ware_category, ware_id);
            return __get_row(q);
        }

        /// <summary>
        /// Removes the ware together with all of its expenses, so those expenses also disappear
        /// from every total.
        /// </summary>
        public void DeleteWare(uint ware_id)
        {
            string q = string.Format(__q_delete_ware, ware_id);
            __connector.ExecuteQuery(q);
        }

        /// <summary>
        /// Like GetCategories, this returns null for a category with no wares rather than an empty
        /// table.
        /// </summary>
        public DataTable GetWares(uint category_id)
        {
            DataTable ret = null;
            DataSet ds = __connector.GetDS(string.Format(__q_get_wares, category_id));
            if (ds.Tables.Count != 0)
            {
                if (ds.Tables[0].Rows.Count != 0)
                {
                    ret = ds.Tables[0];
                }
            }
            return ret;
        }

        /// <summary>
        /// All wares across categories, sorted by name; null when the table is empty.
        /// </summary>
        public DataTable GetWares()
        {
            DataTable ret = null;
            DataSet ds = __connector.GetDS(__q_get_all_wares);
            if (ds.Tables.Count != 0)
            {
                if (ds.Tables[0].Rows.Count != 0)
                {
                    ret = ds.Tables[0];
                }
            }
            return ret;
        }

        /// <summary>
        /// Changes only category_id, keeping the name and priority as they are.
        /// </summary>
        public void MoveWare(uint ware_id, uint new_category)
        {
            __connector.ExecuteQuery(string.Format(__q_move_ware, ware_id, new_category));
        }

        public void RenameWare(uint ware_id, string ware_name)
        {
            __connector.ExecuteQuery(string.Format(__q_rename_ware, ware_id, __escape(ware_name)));
        }
        #endregion

        #region Income Type
        /// <summary>
        /// Compares names exactly as MySQL compares them under the column's collation.
        /// </summary>
        public bool IncomeTypeExists(string income_type_name)
        {
            string q = string.Format(__q_income_type_exists, __escape(income_type_name));
            return ((long)__connector.ExecuteScalar(q) != 0);
        }

        public void AddNewIncomeType(string income_type_name)
        {
            string q = string.Format(__q_add_new_income_type, __escape(income_type_name));
            __connector.ExecuteQuery(q);
        }

        /// <summary>
        /// Null when no income types exist.
        /// </summary>
        public DataTable GetIncomeTypes()
        {
            DataTable ret = null;
            DataSet ds = __connector.GetDS(__q_get_income_type);
            if (ds.Tables.Count != 0)
            {
                if (ds.Tables[0].Rows.Count != 0)
                {
                    ret = ds.Tables[0];
                }
            }
            return ret;
        }
        #endregion

        #region Current Measure
        /// <summary>
        /// Same pattern as CategoryExists, checked against the measure table.
        /// </summary>
        public bool MCExists(string mc_name)
        {
            string q = string.Format(__q_mc_exists, __escape(mc_name));
            return ((long)__connector.ExecuteScalar(q)!=0);
        }

        public void AddNewMC(string mc_name)
        {
            string q = string.Format(__q_add_new_mc, __escape(mc_name));
            __connector.ExecuteQuery(q);
        }

        /// <summary>
        /// Null when no measures exist.
        /// </summary>
        public DataTable GetMC()
        {
            DataTable ret = null;
            DataSet ds = __connector.GetDS(__q_get_mc);
            if (ds.Tables.Count != 0)
            {
                if (ds.Tables[0].Rows.Count != 0)
                {
                    ret = ds.Tables[0];
                }
            }
            return ret;
        }
        #endregion

        #region Expenses
        /// <summary>
        /// The date is written as yyyy-MM-dd, the MySQL DATE literal form, so the time of day is
        /// dropped. count and expense are formatted with the invariant culture.
        /// </summary>
        public void AddExpense(uint ware_id, uint mc_id, string comment, DateTime date, double count, double expense)
        {
            string q = string.Format(CultureInfo.InvariantCulture, __q_add_new_expense, ware_id, mc_id, __escape(comment), date.ToString("yyyy-MM-dd"), count, expense);
            __connector.ExecuteQuery(q);
        }

        /// <summary>
        /// The date loses its time part and the numbers use a dot decimal separator, as in
        /// AddExpense.
        /// </summary>
        public void UpdateExpense(uint expense_id, uint ware_id, uint mc_id, string comment, DateTime date, double count, double expense)
        {
          string q = string.Format(CultureInfo.InvariantCulture, __q_update_expense, expense_id, ware_id, mc_id, __escape(comment), date.ToString("yyyy-MM-dd"), count, expense);
          __connector.ExecuteQuery(q);
        }

        /// <summary>
        /// Unlike the lookup-list getters, this returns an empty table when there are no expenses;
        /// it is null only when no table comes back.
        /// </summary>
        public DataTable GetExpenses(bool friendly)
        {
            DataTable ret = null;
            string q;
            if (friendly)
            {
                q = __q_get_expenses_friendly;
            }
            else
            {
                q = __q_get_expenses;
            }
            DataSet ds = __connector.GetDS(q);
            if (ds.Tables.Count != 0)
            {
                ret = ds.Tables[0];
            }
            return ret;
        }

        /// <summary>
        /// Builds a WHERE fragment from the enabled filters, joining them with " and ". With ware 7
        /// and category 3 enabled and the date disabled, the fragment is "(id_ware='7') and
        /// (id_category='3')".
        /// </summary>
        public DataTable GetExpenses(bool use_ware_id, uint ware_id, bool use_category_id, uint category_id, bool use_date, DateTime date)
        {
            DataTable ret=null;
            string q;
            string text = "";
            if(use_ware_id)
            {
                text = "(id_ware='" + ware_id + "')";
            }
            if (use_category_id)
            {
                if (text != "")
                {
                    text += " and ";
                }
                text += "(id_category='" + category_id + "')";
            }
            if (use_date)
            {
                if (text != "")
                {
                    text += " and ";
                }
                // Matches one whole day, because exps_date is compared with a yyyy-MM-dd literal.
                text += "(exps_date='" + date.ToString("yyyy-MM-dd") + "')";
            }
            if (text == "")
            {
                // With no filter chosen, "1=1" keeps the "and(...)" in the template valid and
                // returns every expense.
                text = "1=1";
            }
            q = string.Format(__q_get_expenses_friendly_filter, text);
            DataSet ds = __connector.GetDS(q);
            if (ds.Tables.Count != 0)
            {
                ret = ds.Tables[0];
            }
            return ret;
        }

        /// <summary>
        /// SUM over no rows gives SQL NULL, which arrives as DBNull and is reported as 0.
        /// </summary>
        public double CalcAllExpense()
        {
            object ret = __connector.ExecuteScalar(__q_calc_all_expense);
            if(ret is System.DBNull)
            {
                return 0;
            }
            else
            {
              // The cast assumes the boxed sum is a double; any other numeric type throws
              // InvalidCastException.
              return (double)ret;
            }
        }

        /// <summary>
        /// Only expenses dated on the server's current date are counted; the client clock plays no
        /// part.
        /// </summary>
        public double CalcTodayExpense()
        {
            object ret = __connector.ExecuteScalar(__q_calc_today_expense);
            if (ret is System.DBNull)
            {
                return 0;
            }
            else
            {
                return (double)ret;
            }
        }

        /// <summary>
        /// Monday of the current week up to and including today, by the server's date.
        /// </summary>
        public double CalcWeekExpense()
        {
            object ret = __connector.ExecuteScalar(__q_calc_week_expense);
            if (ret is System.DBNull)
            {
                return 0;
            }
            else
            {
                return (double)ret;
            }
        }

        /// <summary>
        /// From the first of the current month up to today.
        /// </summary>
        public double CalcMonthExpense()
        {
            object ret = __connector.ExecuteScalar(__q_calc_month_expense);
            if (ret is System.DBNull)
            {
                return 0;
            }
            else
            {
                return (double)ret;
            }
        }

        /// <summary>
        /// Deletes only the expense row; the ware and lookup rows stay.
        /// </summary>
        public void DeleteExpense(uint expense_id)
        {
            string q = string.Format(__q_delete_expense, expense_id);
            __connector.ExecuteQuery(q);
        }

        /// <summary>
        /// Null when the id does not exist.
        /// </summary>
        public DataRow GetExpense(uint expense_id)
        {
            DataRow ret = null;
            string q = string.Format(__q_get_expense, expense_id);
            DataSet ds = __connector.GetDS(q);
            if (ds.Tables.Count != 0)
            {
                if (ds.Tables[0].Rows.Count != 0)
                {
                    ret = ds.Tables[0].Rows[0];
                }
            }
            return ret;
        }
        #endregion

        #region Income
        /// <summary>
        /// The float value is formatted with the invariant culture so it is written with a dot, for
        /// example 12.5 rather than 12,5.
        /// </summary>
        public void AddIncome(uint income_type_id, DateTime income_date, string income_comment, float income_value)
        {
            string q = string.Format(CultureInfo.InvariantCulture, __q_add_new_income, income_type_id, income_date.ToString("yyyy-MM-dd"), __escape(income_comment), income_value);
          __connector.ExecuteQuery(q);
        }

        /// <summary>
        /// Format is called with no arguments, so the template passes through unchanged; the
        /// friendly view joins income types and drops incomes whose type row is missing.
        /// </summary>
        public DataTable GetIncomes(bool friendly)
        {
            DataTable ret = null;
            DataSet ds = null;
            if (friendly)
            {
                ds = __connector.GetDS(string.Format(__q_get_incomes_friendly));
            }
            else
            {
                ds = __connector.GetDS(string.Format(__q_get_incomes));
            }
            if (ds.Tables.Count != 0)
            {
                ret = ds.Tables[0];
            }
            return ret;
        }

        /// <summary>
        /// Null when no income has this id.
        /// </summary>
        public DataRow GetIncome(uint id_income)
        {
            DataRow ret = null;
            DataSet ds = null;
                ds = __connector.GetDS(string.Format(__q_get_income, id_income));
            if (ds.Tables.Count != 0)
            {
                if (ds.Tables[0].Rows.Count != 0)
                {
                    ret = ds.Tables[0].Rows[0];
                }
            }
            return ret;
        }

        /// <summary>
        /// Placeholder {0} is the income id in the WHERE clause; the other fields are all
        /// overwritten.
        /// </summary>
        public void UpdateIncome(uint id_income, uint income_type_id, DateTime income_date, string income_comment, float income_value)
        {
            string q = string.Format(CultureInfo.InvariantCulture, __q_update_income, id_income, income_type_id, income_date.ToString("yyyy-MM-dd"), __escape(income_comment), income_value);
            __connector.ExecuteQuery(q);
        }

        public void DeleteIncome(uint income_id)
        {
            string q = string.Format(__q_delete_income, income_id);
            __connector.ExecuteQuery(q);
        }

        /// <summary>
        /// Null when the priority table is empty, like the other lookup-list getters.
        /// </summary>
        public DataTable GetPriority()
        {
            DataTable ret = null;
            DataSet ds = __connector.GetDS(__q_get_priority);
            if (ds.Tables.Count != 0)
            {
                if (ds.Tables[0].Rows.Count != 0)
                {
                    ret = ds.Tables[0];
                }
            }
            return ret;
        }
        #endregion
    }
}
