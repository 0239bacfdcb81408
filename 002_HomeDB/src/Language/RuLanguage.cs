/*
 * Static text for the Russian user interface: status-bar format strings, progress captions,
 * message-box captions and questions, error texts, form titles, menu labels, field labels and a
 * priority list. Callers read the public static fields directly, and the fields are not const, so
 * any of them can be reassigned at runtime.
 */
using System;
using System.Windows.Forms;

namespace HomeDB.Language
{
    /// <summary>
    /// Without an access modifier the class is internal, so only code in the same assembly can read
    /// these strings.
    /// </summary>
    class RuLanguage
    {
        /// <summary>
        /// Format string with two placeholders; for example, String.Format with 1500 and 200 yields
        /// "Сумма доходов: 1500, Выделено: 200".
        /// </summary>
        public static String status_bar_visible_incomes_value = "Сумма доходов: {0}, Выделено: {1}";
        public static String status_bar_no_incomes_value = "По данному критерию, доходов не обнаружено.";

        public static String stat_progr_delete_incomes = "Удаление доходов...";
        public static String stat_progr_delete_expenses = "Удаление расходов...";
        public static String stat_progr_delete_wares = "Удаление видов расходов...";
        public static String stat_progr_move_wares = "Перемещение в другую категорию...";

        public static String status_bar_visible_expenses_value = "Сумма расходов: {0}, Выделено: {1}";
        public static String status_bar_no_expenses_value = "По данному критерию, расходов не обнаружено.";

        /// <summary>
        /// Built once, when the static fields are initialized, by appending
        /// Application.ProductVersion, so the caption shows the running assembly's version.
        /// </summary>
        public static String msg_cap_app = "Домашняя бухгалтерия v."+Application.ProductVersion;
        public static String msg_text_query_exit = "Вы действительно хотите выйти?";
        public static String msg_text_query_delete_expenses = "Вы действительно желаете удалить выделенные расходы?";
        public static String msg_text_query_delete_incomes = "Вы действительно желаете удалить выделенные доходы?";
        /// <summary>
        /// The embedded \r\n splits the question onto two lines in the message box.
        /// </summary>
        public static String msg_text_query_move_selected_wares = "Вы действительно желаете переместить виды расходов\r\nв другую категорию?";
        public static String msg_text_query_delete_ware = "ВНИМАНИЕ!!! Все расходы данного вида будут удалены!\r\nВы действительно желаете продолжить?\r\n";

        public static String msg_err_income_type_not_selected = "Название дохода не указано.";
        public static String msg_err_ware_category_not_selected = "Категория не выбрана.";
        public static String msg_err_category_is_empty = "Категории расходов пусты!";

        public static String frm_text_add_income_edit_mode = "Редактирование дохода";
        public static String frm_ware_editor = "Виды расходов";
        public static String frm_dlg_select_ware_category = "Выберите категорию расхода";
        public static String frm_add_ware_add_mode = "Добавление нового вида расходов";
        public static String frm_add_ware_edit_mode = "Редактирование вида расходов";

        public static String mnu_close = "Закрыть";
        public static String mnu_edit = "Редактор";
        public static String mnu_add_expense = "Добавить расход";
        public static String mnu_edit_expense = "Редактировать расход";
        public static String mnu_delete_expense = "Удалить расход";

        public static String mnu_ware_editor = "Редактировать названия расходов";
        public static String mnu_add_ware = "Добавить новый вид расхода";
        public static String mnu_delete_ware = "Удалить вид расходов";
        public static String mnu_move_ware = "Перенести вид расхода в другую категорию";
        public static String mnu_edit_ware = "Редактировать вид расхода";

        public static String lbl_ware_category = "Категория расхода:";
        public static String lbl_select_ware_category = "Новая категория расхода:";

        /// <summary>
        /// Five names in a single string separated by semicolons; splitting on ';' gives entries at
        /// indexes 0 to 4 in the order written.
        /// </summary>
        public static String items_priority_names = "Низкий;Средний;Выше среднего;Высокий;Первой необходимости";

    }
}
