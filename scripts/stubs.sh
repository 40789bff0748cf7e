# Sourced by test.sh and start.sh: builds and starts the two stand-ins in the background, the
# SQL Server stand-in on 127.0.0.1:1433 (login sa / Winner.2026, data in stubs/data) and the
# e-invoice services' stand-in on localhost:8089 (login qnbuser / qnbpass, invoices in
# stubs/out), and stops them when the calling script exits.
dotnet build stubs/SqlServer/SqlServerStub.vbproj -nologo -v q
dotnet build stubs/EInvoice/EInvoiceStub.vbproj -nologo -v q
dotnet stubs/SqlServer/bin/Debug/net10.0/SqlServerStub.dll --data stubs/data &
stub_pids=$!
dotnet stubs/EInvoice/bin/Debug/net10.0/EInvoiceStub.dll --out stubs/out &
stub_pids="$stub_pids $!"
trap 'kill $stub_pids 2>/dev/null' EXIT
for _ in $(seq 100); do
  (echo >/dev/tcp/127.0.0.1/1433 && echo >/dev/tcp/127.0.0.1/8089) 2>/dev/null && break
  sleep 0.2
done
