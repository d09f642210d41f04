/*
 * Response shapes: RootTables extends BaseResponse with a list of Tables entries, each holding a
 * customer id, a phone, and a nullable group id and name.
 */
using System.Collections.Generic;

namespace DORVOLIO.Models.Restaurant;

public class ResCustomersRequests
{
    public class RootTables: BaseResponse
    {
        public List<Tables> data { get; set; }
    }
    public class Tables
    {
        public string CustomerID { get; set; }
        public string Phone { get; set; }
        public int? CusGroup { get; set; }
        public string CusGroupname { get; set; }
    }
}
