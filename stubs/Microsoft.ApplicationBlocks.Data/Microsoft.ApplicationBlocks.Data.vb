' Stand-in for the Microsoft Data Access Application Block (SqlHelper), doing the work through System.Data.SqlClient: only the members the project calls or its designer files set.
