// Stand-in for the DevExpress WinForms suite (which no registry serves): namespace DevExpress.DashboardWin,
// only the types and members that the program uses. DashboardViewer shows a dashboard plainly: its title,
// then for each data source query that the dashboard's items read, one DataGridView with the query's rows
// (captioned with the names of those items). Cards, pies, charts, colours and number formats are not
// rendered. Data is loaded synchronously (AsyncMode is kept but not used).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.DashboardCommon;

namespace DevExpress.DashboardWin
{
    public class DashboardViewer : Control, ISupportInitialize
    {
        readonly Label titleLabel = new Label { Dock = DockStyle.Top, Height = 32, TextAlign = ContentAlignment.MiddleLeft, Name = "TitleLabel" };
        readonly TableLayoutPanel itemsPanel = new TableLayoutPanel { Dock = DockStyle.Fill, ColumnCount = 1, Name = "ItemsPanel" };
        Dashboard dashboard;
        object dashboardSource;
        bool initializing;

        public DashboardViewer()
        {
            titleLabel.Font = new Font(Font.FontFamily, 12f, FontStyle.Bold);
            Controls.Add(itemsPanel);
            Controls.Add(titleLabel);
        }

        public DashboardViewer(IContainer container) : this()
        {
            container?.Add(this);
        }

        public Utils.AppearanceObject Appearance { get; } = new Utils.AppearanceObject();

        /// <summary>Kept for the designer code; the stand-in always loads data synchronously.</summary>
        public bool AsyncMode { get; set; }

        /// <summary>
        /// The dashboard to show, as a Dashboard type or the full name of one (an instance is created).
        /// Anything else (a file name, a name that resolves to no Dashboard type) shows nothing.
        /// </summary>
        public object DashboardSource
        {
            get => dashboardSource;
            set
            {
                dashboardSource = value;
                if (!initializing) LoadDashboardSource();
            }
        }

        /// <summary>The dashboard shown. Setting it loads its data and shows it.</summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public Dashboard Dashboard
        {
            get => dashboard;
            set
            {
                dashboard = value;
                ReloadData();
            }
        }

        /// <summary>Runs the queries of the dashboard's SQL data sources again and shows the new rows.</summary>
        public void ReloadData()
        {
            if (Appearance.Options.UseBackColor) BackColor = Appearance.BackColor;
            var errors = new Dictionary<IDashboardDataSource, Exception>();
            if (dashboard != null)
            {
                foreach (IDashboardDataSource dataSource in dashboard.DataSources)
                {
                    if (!(dataSource is DashboardSqlDataSource sql)) continue;
                    try { sql.Fill(dashboard); }
                    catch (Exception ex) { errors[dataSource] = ex; }
                }
            }
            Render(errors);
        }

        public void BeginInit() { initializing = true; }

        public void EndInit()
        {
            initializing = false;
            if (dashboardSource != null && dashboard == null) LoadDashboardSource();
        }

        void LoadDashboardSource()
        {
            Type type = dashboardSource as Type;
            if (type == null && dashboardSource is string name && name.Length > 0)
                type = AppDomain.CurrentDomain.GetAssemblies().Select(a => a.GetType(name, false)).FirstOrDefault(t => t != null);
            if (type != null && typeof(Dashboard).IsAssignableFrom(type) && !type.IsAbstract)
                Dashboard = (Dashboard)Activator.CreateInstance(type);
        }

        void Render(Dictionary<IDashboardDataSource, Exception> errors)
        {
            SuspendLayout();
            foreach (Control old in itemsPanel.Controls.Cast<Control>().ToList()) old.Dispose();
            itemsPanel.Controls.Clear();
            itemsPanel.RowStyles.Clear();
            titleLabel.Text = dashboard?.Title.Text ?? "";

            // One section per (data source, query) that an item reads, in the order of the items.
            var sections = new List<Tuple<DashboardSqlDataSource, string, List<string>>>();
            if (dashboard != null)
            {
                foreach (DataDashboardItem item in dashboard.Items.OfType<DataDashboardItem>())
                {
                    if (!(item.DataSource is DashboardSqlDataSource sql)) continue;
                    string member = item.DataMember ?? sql.Queries.FirstOrDefault()?.Name;
                    var section = sections.FirstOrDefault(s => s.Item1 == sql && s.Item2 == member);
                    if (section == null) sections.Add(section = Tuple.Create(sql, member, new List<string>()));
                    section.Item3.Add(item.Name);
                }
            }

            itemsPanel.RowCount = Math.Max(1, sections.Count);
            foreach (var section in sections)
            {
                var box = new GroupBox { Dock = DockStyle.Fill, Text = string.Join(" / ", section.Item3), Name = section.Item1.ComponentName + "_" + section.Item2 };
                if (errors.TryGetValue(section.Item1, out Exception error))
                {
                    box.Controls.Add(new Label { Dock = DockStyle.Fill, Text = error.Message, Name = "ErrorLabel" });
                }
                else
                {
                    var grid = new DataGridView
                    {
                        Dock = DockStyle.Fill,
                        Name = "Grid_" + section.Item2,
                        ReadOnly = true,
                        AllowUserToAddRows = false,
                        AllowUserToDeleteRows = false,
                        AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells,
                        RowHeadersVisible = false,
                        DataSource = section.Item1.Result.Tables.Contains(section.Item2) ? section.Item1.Result.Tables[section.Item2] : null,
                    };
                    box.Controls.Add(grid);
                }
                itemsPanel.RowStyles.Add(new RowStyle(SizeType.Percent, 100f / sections.Count));
                itemsPanel.Controls.Add(box);
            }
            ResumeLayout(true);
        }
    }
}
