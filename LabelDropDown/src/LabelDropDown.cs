/*
 * A user control that pairs a caption label with a drop-down list and exposes the list's data
 * binding through its own properties. The constructor runs InitializeComponent, which creates the
 * label, the combo box and a tooltip registered in the components container, then lays them out.
 * LabelText, DataSource, DisplayMember and ValueMember forward to the child controls.
 * ComboSelected reads the selected value as a string and sets it directly. SetTooltip reads and
 * writes the tooltip text shown over the label.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace LabelDropDown
{
    /// <summary>
    /// These four names must match the public properties below, since the designer looks them up by
    /// name to bind the control as a lookup list.
    /// </summary>
    [LookupBindingProperties("DataSource", "DisplayMember", "ValueMember", "ComboSelected")]
    [DesignerGenerated()]
    public class LabelDropDown : UserControl
    {

        //UserControl overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                // components is only assigned in InitializeComponent, and disposing it also
                // disposes the tooltip created with it.
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                // Placed in finally so the base control's cleanup still runs if disposing the
                // container throws.
                base.Dispose(disposing);
            }
        }

        //Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        //NOTE: The following procedure is required by the Windows Form Designer
        //It can be modified using the Windows Form Designer.  
        //Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            Label1 = new System.Windows.Forms.Label();
            ComboBox1 = new System.Windows.Forms.ComboBox();
            KingTekst = new System.Windows.Forms.ToolTip(components);
            SuspendLayout();
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Font = new Font("Tahoma", 9.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            Label1.Location = new System.Drawing.Point(3, 6);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(61, 14);
            Label1.TabIndex = 0;
            Label1.Text = "LabelText";
            KingTekst.SetToolTip(Label1, "Bla");
            // 
            // ComboBox1
            // 
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList;
            ComboBox1.Font = new Font("Microsoft Sans Serif", 7.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, System.Convert.ToByte(0));
            ComboBox1.FormattingEnabled = true;
            ComboBox1.Location = new System.Drawing.Point(201, 3);
            ComboBox1.Name = "ComboBox1";
            ComboBox1.Size = new System.Drawing.Size(226, 20);
            ComboBox1.TabIndex = 1;
            KingTekst.ToolTipIcon = ToolTipIcon.Info;
            // 
            // LabelDropDown
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6.0F, 13.0F);
            AutoScaleMode = AutoScaleMode.Font;
            Controls.Add(ComboBox1);
            Controls.Add(Label1);
            Name = "LabelDropDown";
            Size = new System.Drawing.Size(430, 28);
            ResumeLayout(false);
            PerformLayout();
        }

        [AccessedThroughProperty("Label1")]
        private Label _Label1;
        [AccessedThroughProperty("ComboBox1")]
        private ComboBox _ComboBox1;
        [AccessedThroughProperty("KingTekst")]
        private ToolTip _KingTekst;

        internal virtual Label Label1
        {
            get
            {
                return _Label1;
            }

            // Synchronized locks on the instance for the setter only; the getter reads the field
            // without a lock.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1 = value;
            }
        }

        internal virtual ComboBox ComboBox1
        {
            get
            {
                return _ComboBox1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ComboBox1 = value;
            }
        }

        internal virtual ToolTip KingTekst
        {
            get
            {
                return _KingTekst;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _KingTekst = value;
            }
        }

        /// <summary>
        /// This must run before any public property is used, because each one dereferences the
        /// child fields it assigns.
        /// </summary>
        public LabelDropDown()
        {

            //This call is required by the Windows Form Designer.
            InitializeComponent();

        }

        [Category("Label"), Description("Properties of the Label in the Control")]
        public string LabelText
        {
            get
            {
                string LabelTextRet = Label1.Text;
                return LabelTextRet;
            }

            set
            {
                Label1.Text = value;
            }
        }

        public string ComboSelected
        {
            get
            {
                // Converts whatever SelectedValue holds, for example an integer key taken from
                // ValueMember, to its string form.
                return Conversions.ToString(ComboBox1.SelectedValue);
            }

            set
            {
                // ComboBox throws here if ValueMember is empty, so ValueMember has to be set
                // before this.
                ComboBox1.SelectedValue = value;
            }
        }

        public object DataSource
        {
            get
            {
                return ComboBox1.DataSource;
            }

            set
            {
                // DisplayMember and ValueMember name properties of the items in this source.
                ComboBox1.DataSource = value;
            }
        }

        public string DisplayMember
        {
            get
            {
                return ComboBox1.DisplayMember;
            }

            set
            {
                ComboBox1.DisplayMember = value;
            }
        }

        public string ValueMember
        {
            get
            {
                return ComboBox1.ValueMember;
            }

            set
            {
                ComboBox1.ValueMember = value;
            }
        }

        public object SetTooltip
        {
            get
            {
                // The tooltip is attached to the label only, so hovering over the drop-down shows
                // nothing.
                return KingTekst.GetToolTip(Label1);
            }
            set
            {
                KingTekst.SetToolTip(Label1, Conversions.ToString(value));
            }
        }
    }
}
