/*
 * A dataset holding one typed table, tableLocationMois, added at construction, with a row count.
 */
using System.Data;

namespace DessinerGraphiques2
{
	// The typed DataSet over bdLOCATIONVIDEO.mdb: only the members Form1 uses.
	public class DataSet1 : DataSet
	{
		public DataSet1()
		{
			Tables.Add(new tableLocationMoisDataTable());
		}

		public tableLocationMoisDataTable tableLocationMois
		{
			// Read by name on each call; a removed table gives null.
			get { return (tableLocationMoisDataTable)Tables["tableLocationMois"]; }
		}

		public class tableLocationMoisDataTable : DataTable
		{
			public tableLocationMoisDataTable() : base("tableLocationMois") { }

			public int Count
			{
				get { return Rows.Count; }
			}
		}
	}
}
