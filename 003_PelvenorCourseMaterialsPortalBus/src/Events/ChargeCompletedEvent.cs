/*
 * Carries a list of students to charge through MediatR and turns it into one notification email. A
 * caller publishes a ChargeCompletedEvent, and MediatR delivers it to its registered handlers. One
 * of these, ChargeCompleteSendEmailEventHandler, asks PushEmailRequestFactory for a single email
 * built from the whole list and then awaits IStoreEmailService.PushEmailAsync to send it.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Factories;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services;
using CSharpFunctionalExtensions;
using MediatR;
using Enrollment = Pelvenor.CourseMaterialsPortal.Business.Entities.Enrollment;

namespace Pelvenor.CourseMaterialsPortal.Business.Events
{
    public class ChargeCompletedEvent : INotification
    {
        public List<StudentToCharge> ChargeList { get; private set; }

        public ChargeCompletedEvent(List<StudentToCharge> charges)
        {
            // Rejects both null and empty lists, so handlers always get at least one entry; the
            // email factory reads the recipient, name and term from the first entry.
            if (charges == null || !charges.Any())
                throw new ArgumentNullException("Enrollment can not be null");

            ChargeList = charges;
        }
        
    }

    public class ChargeCompleteSendEmailEventHandler : INotificationHandler<ChargeCompletedEvent>
    {
        private readonly IStoreEmailService _storeEmailService;
        private readonly PushEmailRequestFactory _emailFactory;

        public ChargeCompleteSendEmailEventHandler(IStoreEmailService storeEmailService, PushEmailRequestFactory emailFactory)
        {
            _storeEmailService = storeEmailService;
            _emailFactory = emailFactory;
        }

        public async System.Threading.Tasks.Task Handle(ChargeCompletedEvent notification, System.Threading.CancellationToken cancellationToken)
        {

            var result = _emailFactory.CreateChargedEmail(notification.ChargeList);
            await _storeEmailService.PushEmailAsync(result);
        }
    }
}
