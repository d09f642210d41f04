/*
 * Declares an empty mySqlDB class in the tienda_Sql namespace.
 */
using System.Windows.Forms;


namespace tienda_Sql
{
	public class mySqlDB
	{
	}
}
