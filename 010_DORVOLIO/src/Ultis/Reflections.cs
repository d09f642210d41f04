using System.Reflection;
using System.Windows.Forms;

namespace DORVOLIO.Ultis
{
    public class Reflections
    {
        /// <summary>
        /// An open form is reused when its Text matches FormName, ignoring case. Otherwise the type
        /// AssemblyName.FormName is created. So reuse needs the caption to equal the type name.
        /// </summary>
        public static void CreateFormInstance(string FormName, string AssemblyName = "tienda_Sql", FormCollection OpenForms = null)
        {
            bool exist = false;
            if (OpenForms != null)
            {
                foreach (Form frm in OpenForms)
                {
                    if (frm.Text.ToLower() == FormName.ToLower())
                    {
                        frm.BringToFront();
                        exist = true;
                        break;
                    }
                }
            }

            if (!exist)
            {
                Assembly ass = Assembly.Load(AssemblyName);
                // The type must exist in that assembly and have a parameterless constructor.
                Form utilitie = (Form)ass.CreateInstance(AssemblyName + "." + FormName);
                utilitie.Show();
            }
        }
    }
}
