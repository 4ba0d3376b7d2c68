// Placeholder: the FX script colors.js is missing.
