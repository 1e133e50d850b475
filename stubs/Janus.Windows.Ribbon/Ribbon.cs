// Stand-in for the Janus.Windows.Ribbon control library, which no registry serves: only the
// members that the program calls. The ribbon is a tab control; each tab shows its groups, and each
// group its commands as buttons. A toggle command's click flips Checked, then calls the handler.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Janus.Windows.Ribbon
{
	public delegate void CommandEventHandler(object sender, CommandEventArgs e);

	public class CommandEventArgs : EventArgs
	{
		public CommandEventArgs(ButtonCommand command)
		{
			Command = command;
		}

		public ButtonCommand Command { get; private set; }
	}

	public class Ribbon : TabControl
	{
		public Ribbon()
		{
			Tabs = new RibbonTabCollection(this);
			Dock = DockStyle.Top;
			Height = 110;
		}

		public RibbonTabCollection Tabs { get; private set; }
	}

	public class RibbonTabCollection
	{
		private readonly Ribbon owner;

		internal RibbonTabCollection(Ribbon ribbon)
		{
			owner = ribbon;
		}

		public int Count
		{
			get { return owner.TabPages.Count; }
		}

		public RibbonTab this[int index]
		{
			get { return (RibbonTab) owner.TabPages[index]; }
		}

		public void Add(RibbonTab tab)
		{
			owner.TabPages.Add(tab);
		}
	}

	public class RibbonTab : TabPage
	{
		private readonly FlowLayoutPanel panel = new FlowLayoutPanel { Dock = DockStyle.Fill, WrapContents = false, AutoScroll = true };

		public RibbonTab()
		{
			Controls.Add(panel);
			Groups = new RibbonGroupCollection(panel);
		}

		public string Key { get; set; }
		public RibbonGroupCollection Groups { get; private set; }
	}

	public class RibbonGroupCollection
	{
		private readonly FlowLayoutPanel panel;

		internal RibbonGroupCollection(FlowLayoutPanel owner)
		{
			panel = owner;
		}

		public int Count
		{
			get { return panel.Controls.Count; }
		}

		public RibbonGroup this[int index]
		{
			get { return (RibbonGroup) panel.Controls[index]; }
		}

		public void Add(RibbonGroup group)
		{
			panel.Controls.Add(group);
		}
	}

	public class RibbonGroup : GroupBox
	{
		private readonly FlowLayoutPanel panel = new FlowLayoutPanel { AutoSize = true, AutoSizeMode = AutoSizeMode.GrowAndShrink, Location = new Point(3, 16), WrapContents = false };

		public RibbonGroup()
		{
			AutoSize = true;
			AutoSizeMode = AutoSizeMode.GrowAndShrink;
			Controls.Add(panel);
			Commands = new CommandCollection(panel);
		}

		public string Key { get; set; }
		public CommandCollection Commands { get; private set; }
	}

	/// <summary>
	/// The commands of a group: buttons and separators.
	/// </summary>
	public class CommandCollection : System.Collections.Generic.List<object>
	{
		private readonly FlowLayoutPanel panel;

		internal CommandCollection(FlowLayoutPanel owner)
		{
			panel = owner;
		}

		public new void Add(object command)
		{
			base.Add(command);
			ButtonCommand button = command as ButtonCommand;
			panel.Controls.Add(button != null ? (Control) button.Button : new Label { Width = 2, BorderStyle = BorderStyle.Fixed3D });
		}
	}

	/// <summary>
	/// A separator between the commands of a group.
	/// </summary>
	public class SeparatorCommand
	{
	}

	public class ButtonCommand
	{
		internal readonly CheckBox Button = new CheckBox { Appearance = Appearance.Button, AutoCheck = false, AutoSize = true, TextImageRelation = TextImageRelation.ImageBeforeText };

		public ButtonCommand()
		{
			Button.Click += (sender, e) => PerformClick();
		}

		public event CommandEventHandler Click;

		public object Tag { get; set; }

		/// <summary>
		/// A toggle command flips Checked on every click.
		/// </summary>
		public bool ToggleButton { get; set; }

		public string Text
		{
			get { return Button.Text; }
			set { Button.Text = value; }
		}

		public Image Image
		{
			get { return Button.Image; }
			set { Button.Image = value; }
		}

		public Image LargeImage { get; set; }

		public bool Checked
		{
			get { return Button.Checked; }
			set { Button.Checked = value; }
		}

		public void PerformClick()
		{
			if(ToggleButton)
			{
				Checked = !Checked;
			}
			if(Click != null)
			{
				Click(this, new CommandEventArgs(this));
			}
		}
	}
}
