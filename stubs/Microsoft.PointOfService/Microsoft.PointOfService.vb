' Stand-in for POS for .NET (Microsoft.PointOfService): receipt/slip printer, cash drawer, MICR devices: only the members the project calls or its designer files set.
