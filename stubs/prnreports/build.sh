#!/usr/bin/env bash
# Builds the PrnReports stand-in as libPrnReports_Ds1.so and libPrnReports_Ds2.so into the folder given ($1).
set -e
out=$(realpath -m "$1")
cd "$(dirname "$0")"
mkdir -p "$out"
for n in PrnReports_Ds1 PrnReports_Ds2; do
  gcc -shared -fPIC -O2 -DPRN_NOMBRE="\"$n\"" -o "$out/lib$n.so" prnreports.c
done
