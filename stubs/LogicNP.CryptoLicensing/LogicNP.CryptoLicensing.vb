' Stand-in for LogicNP CryptoLicensing: never finds or accepts a licence: only the members the project calls or its designer files set.
