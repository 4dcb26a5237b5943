#!/usr/bin/env bash
# Builds the site, starts PostgreSQL with the schema, and serves the report page at
# http://127.0.0.1:PORT/rptISBrideRia.aspx (PORT is the first argument, 8080 if none).
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src
bash db.sh
exec bash serve.sh "$@"
