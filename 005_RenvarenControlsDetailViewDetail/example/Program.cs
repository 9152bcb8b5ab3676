using System;
using System.Data;
using System.Windows.Forms;
using Renvaren.Controls.DetailView;

// A DetailView bound to a DataView with a text, a combo and a date item. "Next" moves the record
// through the BindingContext; closing the form prints the rows. With --demo it edits the second
// record itself, prints and exits (for xvfb-run).
static class Program
{
	[STAThread]
	static void Main(string[] args)
	{
		DataTable species = new DataTable();
		species.Columns.Add("Code", typeof(string));
		species.Columns.Add("Name", typeof(string));
		species.Rows.Add("ABCO", "White fir");
		species.Rows.Add("PIPO", "Ponderosa pine");
		DataTable plots = new DataTable();
		plots.Columns.Add("Plot", typeof(string));
		plots.Columns.Add("Species", typeof(string));
		plots.Columns.Add("Visited", typeof(DateTime));
		plots.Rows.Add("Plot 1", "ABCO", new DateTime(2024, 6, 15));
		plots.Rows.Add("Plot 2", "PIPO", DBNull.Value);
		DataView view = new DataView(plots);

		Form form = new Form();
		form.Text = "DetailView example";
		DetailView detail = new DetailView();
		detail.Dock = DockStyle.Fill;
		detail.LabelWidth = 70;
		ItemTextBox plot = new ItemTextBox("Plot");
		plot.DataMember = "Plot";
		ItemComboBox tree = new ItemComboBox("Species", RenvarenComboBoxStyle.DropDownList);
		tree.DisplayMember = "Name";
		tree.ValueMember = "Code";
		tree.DataSource = new DataView(species);
		tree.DataMember = "Species";
		ItemDateTime visited = new ItemDateTime("Visited", RenvarenDateTimePickerStyle.Date);
		visited.DataMember = "Visited";
		detail.Items.Add(plot);
		detail.Items.Add(tree);
		detail.Items.Add(visited);
		detail.DataSource = view;
		Button next = new Button();
		next.Text = "Next";
		next.Dock = DockStyle.Bottom;
		next.Click += delegate { BindingManagerBase m = detail.BindingContext[view]; m.Position = (m.Position + 1) % m.Count; };
		form.Controls.Add(detail);
		form.Controls.Add(next);
		if (args.Length > 0 && args[0] == "--demo")
			form.Shown += delegate
			{
				next.PerformClick();
				tree.Text = "White fir";
				visited.Text = "2024-07-01";
				form.Close();
			};
		Application.Run(form);
		foreach (DataRowView row in view)
			Console.WriteLine("{0}: {1}, visited {2:d}", row["Plot"], row["Species"], row["Visited"]);
	}
}
