#!/bin/bash
# Starts the SQL Server Express stand-in (stubs/SqlExpress) with the project's two catalogs,
# AdventureWorks and Northwind, seeded from the scripts that ship with parts 002 and 004.
# Usage: stubs/sqlexpress.sh [--port 1433] [--data folder]    (data: ./sqlexpress-data)
cd "$(dirname "$0")/.." || exit 1
exec dotnet stubs/SqlExpress/bin/Debug/SqlExpress.dll \
  --seed AdventureWorks=002_AWOrdersAndDetails/src/AdventureWorks.sql \
  --seed Northwind=004_SQLExpress/src/northwnd.sql "$@"
