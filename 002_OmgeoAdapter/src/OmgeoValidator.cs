/*
 * Checks an object against the data annotation attributes on its properties and collects each
 * failure as a field name and message. Only objects whose runtime type is OmgeoAdapter.Omgeo are
 * checked; for any other type Validate returns false and records nothing. Callers read the
 * failures from ErrorMessages after a false result.
 */
using System.Collections.Generic;
using System.Linq;
using System.ComponentModel.DataAnnotations;

namespace OmgeoAdapter
{
    internal class OmgeoValidator<T> : IValidator<T>
    {
        public List<OmgeoValidationMessages> ErrorMessages { get; set; }

        private OmgeoValidator()
        {
        }


        public bool Validate(T t)
        {
            bool flag = false;

            switch (t.GetType().ToString())
            {
                case "OmgeoAdapter.Omgeo":
                    Omgeo omgeo = t as Omgeo;
                    ValidationContext context = new ValidationContext(omgeo, serviceProvider: null, items: null);
                    List<System.ComponentModel.DataAnnotations.ValidationResult> results = new List<System.ComponentModel.DataAnnotations.ValidationResult>();

                    // Passing true makes the pattern, length and range attributes run, not only
                    // Required.
                    flag = Validator.TryValidateObject(omgeo, context, results, true);
                    if (!flag)
                    {
                        foreach (var error in results)
                        {
                            // Each failure is recorded under the first member name it reports.
                            ErrorMessages.Add(new OmgeoValidationMessages
                            {

                                FieldName = error.MemberNames.First(),
                                ErrorText = error.ErrorMessage,
                            });
                        }
                    }
                    break;
            }
            return flag;
        }
    }

    internal class OmgeoValidationMessages
    {
        public string FieldName { get; set; }

        public string ErrorText { get; set; }
    }
}
